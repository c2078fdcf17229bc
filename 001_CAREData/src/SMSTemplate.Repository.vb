' Serves SMS templates from the entity context, and every read first passes the base class's
' view-rights check, which throws a ModelValidationException carrying the security error summary
' when it fails. Find and List return one template or all of them. ListByLanguage and
' ListByCategory filter by TemplateCatagoryID and the Spanish flag according to an object type of
' 0 or 1. ListByCategory works out the language from a referenced family or provider, taking those
' repositories from the shared CAREDataRepository on first use. The constructor makes
' SMSTemplateValidator the primary validator.
Option Strict On

Imports System.Data.Entity.Core.Objects
Imports CAREData.ModelValidation

Public Class SMSTemplateRepository : Inherits EntityListRepository(Of SMSTemplate)

  Public SMSTemplateValidator As SMSTemplateValidator
  Public FamilyRepository As FamilyRepository
  Public ProviderRepository As ProviderRepository
  ''' <summary>
  ''' CannotViewMessage is the text each read method passes to HasViewRights. ObjectName, the
  ''' messages, the validator and EntityGroup are all assigned before Initialize is called.
  ''' </summary>
  Public Sub New(ByRef EntityData As CAREEntities, Username As String)
    MyBase.New(EntityData, Username)
    CAREDataRepository = New CAREDataRepository(EntityData, Username)
    ObjectName = "SetupSMSTemplateForm"
    CannotAddMessage = "You do not have permission to add a new entry."
    CannotDeleteMessage = "You do not have permission to delete entries."
    CannotEditMessage = "You do not have permission to edit entries."
    CannotViewMessage = "You do not have permission to view entries."
    SMSTemplateValidator = New SMSTemplateValidator(Me)
    PrimaryValidator = SMSTemplateValidator
    EntityGroup = "SMSTemplates"
    Initialize()
  End Sub

  ''' <summary>
  ''' Returns the first template whose ID matches, or Nothing when none does.
  ''' </summary>
  Public Overrides Function Find(id As Integer) As SMSTemplate
    If Not SecurityValidations.HasViewRights(CannotViewMessage) Then
      Throw New ModelValidationException(SecurityValidations.ErrorSummary)
    Else
      Return (From i In Entities.SMSTemplates
              Where i.ID = id).FirstOrDefault
    End If
  End Function
  ''' <summary>
  ''' The id argument is ignored, and all templates come back ordered by TemplateType.
  ''' </summary>
  Public Overrides Function List(Optional id As Integer = 0) As List(Of SMSTemplate)
    If Not SecurityValidations.HasViewRights(CannotViewMessage) Then
      Throw New ModelValidationException(SecurityValidations.ErrorSummary)
    Else
      Return (From e In Entities.SMSTemplates
              Order By e.TemplateType).ToList
    End If
  End Function
  ''' <summary>
  ''' ObjectTypeID 0 drops category 2 templates and ObjectTypeID 1 drops category 1. LanguageID 1
  ''' keeps only Spanish templates, 0 keeps only non-Spanish ones, and any other value keeps both.
  ''' For example, (1, 0) gives the non-Spanish templates outside category 1.
  ''' </summary>
  Public Function ListByLanguage(ObjectTypeID As Integer, LanguageID As Integer) As List(Of SMSTemplate)
    If Not SecurityValidations.HasViewRights(CannotViewMessage) Then
      Throw New ModelValidationException(SecurityValidations.ErrorSummary)
    End If
    If ObjectTypeID = 0 Then
      If LanguageID = 1 Then
        Return (From e In Entities.SMSTemplates
                Where e.TemplateCatagoryID <> 2 And e.Spanish = True
                Order By e.TemplateType).ToList
      Else
        If LanguageID = 0 Then
          Return (From e In Entities.SMSTemplates
                  Where e.TemplateCatagoryID <> 2 And e.Spanish = False
                  Order By e.TemplateType).ToList
        Else
          Return (From e In Entities.SMSTemplates
                  Where e.TemplateCatagoryID <> 2
                  Order By e.TemplateType).ToList
        End If
      End If
    Else
      If ObjectTypeID = 1 Then
        If LanguageID = 1 Then
          Return (From e In Entities.SMSTemplates
                  Where e.TemplateCatagoryID <> 1 And e.Spanish = True
                  Order By e.TemplateType).ToList
        Else
          If LanguageID = 0 Then
            Return (From e In Entities.SMSTemplates
                    Where e.TemplateCatagoryID <> 1 And e.Spanish = False
                    Order By e.TemplateType).ToList
          Else
            Return (From e In Entities.SMSTemplates
                    Where e.TemplateCatagoryID <> 1
                    Order By e.TemplateType).ToList
          End If
        End If
      End If
    End If
    ' Reached only when ObjectTypeID is neither 0 nor 1, so callers get Nothing rather than an
    ' empty list.
    Return Nothing
  End Function
  ''' <summary>
  ''' Unlike ListByLanguage, this method takes the language from the referenced record instead of a
  ''' parameter, and any ObjectTypeID other than 0 or 1 returns every template.
  ''' </summary>
  Public Function ListByCategory(ObjectTypeID As Integer, ObjectID As Integer?) As List(Of SMSTemplate)
    If Not SecurityValidations.HasViewRights(CannotViewMessage) Then
      Throw New ModelValidationException(SecurityValidations.ErrorSummary)
    Else
      If ObjectTypeID = 0 Then
        ' A null ObjectID makes this comparison Nothing, so the next line forces it to False. The
        ' language lookup therefore runs only for a nonzero ObjectID, while Nothing or 0 both fall
        ' through to the branch that ignores language.
        Dim Spanish As Boolean? = (ObjectID <> 0)
        Spanish = If(ObjectID.HasValue, Spanish, False)
        If Spanish Then
          ' The family repository is fetched from the shared CAREDataRepository only when first
          ' needed and then kept in the public field.
          If FamilyRepository Is Nothing Then
            FamilyRepository = CAREDataRepository.FamilyRepository
          End If
          Dim ReferredFamily As Family = FamilyRepository.Find(ObjectID.Value)
          Dim ReferredFamilyLanguage As NativeLanguage = Entities.NativeLanguages.Where(Function(e) CBool(e.ID = ReferredFamily.DocumentLanguageID)).FirstOrDefault
          Dim IsSpanish As Boolean = False
          If ReferredFamilyLanguage IsNot Nothing Then
            ' Only a language Code of "01" sets IsSpanish. A family whose DocumentLanguageID has
            ' no matching NativeLanguage row gets the non-Spanish templates.
            IsSpanish = If(ReferredFamilyLanguage.Code = "01", True, False)
          End If
          Return (From e In Entities.SMSTemplates
                  Where e.TemplateCatagoryID <> 2 And e.Spanish = IsSpanish
                  Order By e.TemplateType).ToList
        Else
          Return (From e In Entities.SMSTemplates
                  Where e.TemplateCatagoryID <> 2
                  Order By e.TemplateType).ToList
        End If
      Else
        If ObjectTypeID = 1 Then
          ' Same null and zero handling as the family branch, but it applies to providers and
          ' excludes category 1.
          Dim Spanish As Boolean? = (ObjectID <> 0)
          Spanish = If(ObjectID.HasValue, Spanish, False)
          If Spanish Then
            If ProviderRepository Is Nothing Then
              ProviderRepository = CAREDataRepository.ProviderRepository
            End If
            Dim ReferredProvider As Provider = ProviderRepository.Find(ObjectID.Value)
            Dim ReferredProviderLanguage As NativeLanguage = Entities.NativeLanguages.Where(Function(e) CBool(e.ID = ReferredProvider.NativeLanguageID)).FirstOrDefault
            Dim IsSpanish As Boolean = False
            If ReferredProviderLanguage IsNot Nothing Then
              IsSpanish = If(ReferredProviderLanguage.Code = "01", True, False)
            End If
            Return (From e In Entities.SMSTemplates
                    Where e.TemplateCatagoryID <> 1 And e.Spanish = IsSpanish
                    Order By e.TemplateType).ToList
          Else
            Return (From e In Entities.SMSTemplates
                    Where e.TemplateCatagoryID <> 1
                    Order By e.TemplateType).ToList
          End If

        Else
          Return (From e In Entities.SMSTemplates
                  Order By e.TemplateType).ToList
        End If
      End If
    End If
  End Function
End Class
