''' <summary>
''' Entity for a text-message template. This file sets no Option Strict, so it follows the project
''' default.
''' </summary>
<Serializable(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="SMSTemplate"), Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class SMSTemplate
	Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
	#Region "Factory Method"
	''' <summary>
	''' Create a new SMSTemplate object.
	''' </summary>
	''' <param name="id">Initial value of the ID property.</param>
	Public Shared Function CreateSMSTemplate(id As Short) As SMSTemplate
		' Only the key is required. Every other property is nullable and starts as Nothing.
		Dim newTemplate As New SMSTemplate()
		' ID is a Short, so keys are limited to -32768 through 32767.
		newTemplate.ID = id
		Return newTemplate
	End Function
	#End Region
	#Region "Primitive Properties"
	''' <summary>
	''' There are no comments for Property ID in the schema.
	''' </summary>
	<Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), Global.System.Runtime.Serialization.DataMemberAttribute()> _
	Public Property ID() As Short
		Get
			Return Me._ID
		End Get
		Set
			' When the same value is assigned, no change is reported, because the key of a tracked
			' entity cannot change.
			If Me._ID <> value Then
				Me.ReportPropertyChanging("ID")
				Me._ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
				Me.ReportPropertyChanged("ID")
			End If
		End Set
	End Property
	Private _ID As Short
	''' <summary>
	''' There are no comments for Property TemplateType in the schema.
	''' </summary>
	<Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMemberAttribute()> _
	Public Property TemplateType() As String
		Get
			Return Me._TemplateType
		End Get
		Set
			Me.ReportPropertyChanging("TemplateType")
			Me._TemplateType = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
			Me.ReportPropertyChanged("TemplateType")
		End Set
	End Property
	Private _TemplateType As String
	''' <summary>
	''' There are no comments for Property Text in the schema.
	''' </summary>
	<Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMemberAttribute()> _
	Public Property Text() As String
		Get
			Return Me._Text
		End Get
		Set
			Me.ReportPropertyChanging("Text")
			Me._Text = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
			Me.ReportPropertyChanged("Text")
		End Set
	End Property
	Private _Text As String
	''' <summary>
	''' There are no comments for Property Spanish in the schema.
	''' </summary>
	<Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMemberAttribute()> _
	Public Property Spanish() As Global.System.Nullable(Of Boolean)
		Get
			Return Me._Spanish
		End Get
		Set
			' Three-state value: Nothing is kept distinct from False.
			Me.ReportPropertyChanging("Spanish")
			Me._Spanish = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("Spanish")
		End Set
	End Property
	Private _Spanish As Global.System.Nullable(Of Boolean)
	''' <summary>
	''' There are no comments for Property TemplateCatagoryID in the schema.
	''' </summary>
	<Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMemberAttribute()> _
	Public Property TemplateCatagoryID() As Global.System.Nullable(Of Integer)
		Get
			Return Me._TemplateCatagoryID
		End Get
		Set
			' The spelling is part of the model mapping and the change-tracking strings, so
			' renaming the property without the model breaks tracking.
			Me.ReportPropertyChanging("TemplateCatagoryID")
			Me._TemplateCatagoryID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("TemplateCatagoryID")
		End Set
	End Property
	Private _TemplateCatagoryID As Global.System.Nullable(Of Integer)
	#End Region
End Class
