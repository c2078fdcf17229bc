' Supplies Entity Framework with ready-made Entity SQL mapping views between the conceptual
' container CAREEntities and the storage container CAREDataStoreContainer, so these mappings are
' not computed when the model loads. Most functions come in pairs for one table. One is an update
' view that builds a CAREData.Store row from a conceptual entity set. The other is a query view
' that builds a CAREData entity from the storage table. Every function is Private Shared, holds no
' state and returns a new DbMappingView from a constant string, so call order does not matter.
' Each view is a flat projection: an inner SELECT renames columns to aliases and adds a constant
' True _from0 column, then SELECT VALUE passes the aliases by position to a type constructor.
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache

        ''' <summary>
        ''' Query view for the CaseNumberInputMasks set. It reads each tblCaseNumberMask row and
        ''' builds a CAREData.CaseNumberInputMask, renaming InputID, InputLength and InputMask to
        ''' the entity's ID, Length and Value. The three constructor arguments are matched by
        ''' position, so their order must follow the property order of the entity type rather than
        ''' the order of the aliases.
        ''' </summary>
        Private Shared Function GetView566() As DbMappingView
            ' The text after "--" on the SELECT VALUE line is an Entity SQL comment that runs to
            ' the end of the line. The vbCrLf after it therefore matters: without it, the
            ' constructor on the next line would be commented out. The _from0 column made in the
            ' inner SELECT is never passed to the constructor, so it never reaches the entity.
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing CaseNumberInputMasks" & vbCrLf &
                "        [CAREData.CaseNumberInputMask](T1.CaseNumberInputMask_ID, T1.CaseNumberInputMask_Length, T1.CaseNumberInputMask_Value)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.InputID AS CaseNumberInputMask_ID, " & vbCrLf &
                "            T.InputLength AS CaseNumberInputMask_Length, " & vbCrLf &
                "            T.InputMask AS CaseNumberInputMask_Value, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tblCaseNumberMask AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for the store table tblFamilyFeeDescription, built from the conceptual
        ''' FamilyFeeDescriptions set. The entity's ID becomes FamilyFeeDescriptionID and Name
        ''' becomes FamilyFeeDescription. It is the inverse of GetView569, so a rename in one must
        ''' be mirrored in the other or saved rows will not read back.
        ''' </summary>
        Private Shared Function GetView567() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing tblFamilyFeeDescription" & vbCrLf &
                "        [CAREData.Store.tblFamilyFeeDescription](T1.tblFamilyFeeDescription_FamilyFeeDescriptionID, T1.tblFamilyFeeDescription_FamilyFeeDescription)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ID AS tblFamilyFeeDescription_FamilyFeeDescriptionID, " & vbCrLf &
                "            T.Name AS tblFamilyFeeDescription_FamilyFeeDescription, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREEntities.FamilyFeeDescriptions AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for tsysFamilyFee, built from FamilyFeeSchedules. All thirteen values are
        ''' copied one to one, and only ID is renamed to FamilyFeeID. The constructor order still
        ''' follows the store type: RateTypeID is the 5th argument here, while the entity-side
        ''' constructor in GetView570 takes it 9th and puts HourlyFee 5th.
        ''' </summary>
        Private Shared Function GetView568() As DbMappingView
            ' Because arguments are positional, swapping two compatible columns such as PTFee and
            ' FTFee in the constructor list would still parse. It would write each value into the
            ' other column.
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing tsysFamilyFee" & vbCrLf &
                "        [CAREData.Store.tsysFamilyFee](T1.tsysFamilyFee_FamilyFeeID, T1.tsysFamilyFee_EffectiveDate, T1.tsysFamilyFee_FamilySize, T1.tsysFamilyFee_FamilyIncome, T1.tsysFamilyFee_RateTypeID, T1.tsysFamilyFee_PTFee, T1.tsysFamilyFee_FTFee, T1.tsysFamilyFee_HourlyFee, T1.tsysFamilyFee_PTDailyReimbursementRate, T1.tsysFamilyFee_FTDailyReimbursementRate, T1.tsysFamilyFee_Percentile, T1.tsysFamilyFee_Rank, T1.tsysFamilyFee_FamilyFeeDescriptionID)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ID AS tsysFamilyFee_FamilyFeeID, " & vbCrLf &
                "            T.EffectiveDate AS tsysFamilyFee_EffectiveDate, " & vbCrLf &
                "            T.FamilySize AS tsysFamilyFee_FamilySize, " & vbCrLf &
                "            T.FamilyIncome AS tsysFamilyFee_FamilyIncome, " & vbCrLf &
                "            T.RateTypeID AS tsysFamilyFee_RateTypeID, " & vbCrLf &
                "            T.PTFee AS tsysFamilyFee_PTFee, " & vbCrLf &
                "            T.FTFee AS tsysFamilyFee_FTFee, " & vbCrLf &
                "            T.HourlyFee AS tsysFamilyFee_HourlyFee, " & vbCrLf &
                "            T.PTDailyReimbursementRate AS tsysFamilyFee_PTDailyReimbursementRate, " & vbCrLf &
                "            T.FTDailyReimbursementRate AS tsysFamilyFee_FTDailyReimbursementRate, " & vbCrLf &
                "            T.Percentile AS tsysFamilyFee_Percentile, " & vbCrLf &
                "            T.Rank AS tsysFamilyFee_Rank, " & vbCrLf &
                "            T.FamilyFeeDescriptionID AS tsysFamilyFee_FamilyFeeDescriptionID, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREEntities.FamilyFeeSchedules AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for FamilyFeeDescriptions. It turns the store's FamilyFeeDescriptionID and
        ''' FamilyFeeDescription into the entity's ID and Name, exactly reversing the renames in
        ''' GetView567.
        ''' </summary>
        Private Shared Function GetView569() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing FamilyFeeDescriptions" & vbCrLf &
                "        [CAREData.FamilyFeeDescription](T1.FamilyFeeDescription_ID, T1.FamilyFeeDescription_Name)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.FamilyFeeDescriptionID AS FamilyFeeDescription_ID, " & vbCrLf &
                "            T.FamilyFeeDescription AS FamilyFeeDescription_Name, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tblFamilyFeeDescription AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for FamilyFeeSchedules, read from tsysFamilyFee. Store FamilyFeeID becomes
        ''' ID, and every other column keeps its name. The aliases are listed in the entity's
        ''' property order (HourlyFee 5th, RateTypeID 9th, PTFee 10th), which differs from the store
        ''' order used in GetView568.
        ''' </summary>
        Private Shared Function GetView570() As DbMappingView
            ' The bracketed type name picks the side. CAREData.FamilyFeeSchedule is the conceptual
            ' entity, while the update views construct CAREData.Store types. Pointing this at the
            ' Store type would build a row instead of an entity.
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing FamilyFeeSchedules" & vbCrLf &
                "        [CAREData.FamilyFeeSchedule](T1.FamilyFeeSchedule_ID, T1.FamilyFeeSchedule_EffectiveDate, T1.FamilyFeeSchedule_FamilySize, T1.FamilyFeeSchedule_FamilyIncome, T1.FamilyFeeSchedule_HourlyFee, T1.FamilyFeeSchedule_Percentile, T1.FamilyFeeSchedule_Rank, T1.FamilyFeeSchedule_FamilyFeeDescriptionID, T1.FamilyFeeSchedule_RateTypeID, T1.FamilyFeeSchedule_PTFee, T1.FamilyFeeSchedule_FTFee, T1.FamilyFeeSchedule_PTDailyReimbursementRate, T1.FamilyFeeSchedule_FTDailyReimbursementRate)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.FamilyFeeID AS FamilyFeeSchedule_ID, " & vbCrLf &
                "            T.EffectiveDate AS FamilyFeeSchedule_EffectiveDate, " & vbCrLf &
                "            T.FamilySize AS FamilyFeeSchedule_FamilySize, " & vbCrLf &
                "            T.FamilyIncome AS FamilyFeeSchedule_FamilyIncome, " & vbCrLf &
                "            T.HourlyFee AS FamilyFeeSchedule_HourlyFee, " & vbCrLf &
                "            T.Percentile AS FamilyFeeSchedule_Percentile, " & vbCrLf &
                "            T.Rank AS FamilyFeeSchedule_Rank, " & vbCrLf &
                "            T.FamilyFeeDescriptionID AS FamilyFeeSchedule_FamilyFeeDescriptionID, " & vbCrLf &
                "            T.RateTypeID AS FamilyFeeSchedule_RateTypeID, " & vbCrLf &
                "            T.PTFee AS FamilyFeeSchedule_PTFee, " & vbCrLf &
                "            T.FTFee AS FamilyFeeSchedule_FTFee, " & vbCrLf &
                "            T.PTDailyReimbursementRate AS FamilyFeeSchedule_PTDailyReimbursementRate, " & vbCrLf &
                "            T.FTDailyReimbursementRate AS FamilyFeeSchedule_FTDailyReimbursementRate, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tsysFamilyFee AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for tlkpOtherRateType, built from OtherRateDescriptions. The entity's ID
        ''' goes to OtherRateTypeID and Name goes to OtherRateType, the inverse of GetView572.
        ''' </summary>
        Private Shared Function GetView571() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing tlkpOtherRateType" & vbCrLf &
                "        [CAREData.Store.tlkpOtherRateType](T1.tlkpOtherRateType_OtherRateTypeID, T1.tlkpOtherRateType_OtherRateType)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ID AS tlkpOtherRateType_OtherRateTypeID, " & vbCrLf &
                "            T.Name AS tlkpOtherRateType_OtherRateType, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREEntities.OtherRateDescriptions AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for OtherRateDescriptions. The set and type are named OtherRateDescription on
        ''' the conceptual side but OtherRateType in the table, so the two FROM clauses are the only
        ''' link between this view and GetView571.
        ''' </summary>
        Private Shared Function GetView572() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing OtherRateDescriptions" & vbCrLf &
                "        [CAREData.OtherRateDescription](T1.OtherRateDescription_ID, T1.OtherRateDescription_Name)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.OtherRateTypeID AS OtherRateDescription_ID, " & vbCrLf &
                "            T.OtherRateType AS OtherRateDescription_Name, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpOtherRateType AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for tlkpPovertyThreshold, built from PovertyThresholds. Only the key is
        ''' renamed, from ID to PovertyThresholdID; FamilySize and Income pass through under the
        ''' same names and in the same positions. It is the inverse of GetView574.
        ''' </summary>
        Private Shared Function GetView573() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing tlkpPovertyThreshold" & vbCrLf &
                "        [CAREData.Store.tlkpPovertyThreshold](T1.tlkpPovertyThreshold_PovertyThresholdID, T1.tlkpPovertyThreshold_FamilySize, T1.tlkpPovertyThreshold_Income)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ID AS tlkpPovertyThreshold_PovertyThresholdID, " & vbCrLf &
                "            T.FamilySize AS tlkpPovertyThreshold_FamilySize, " & vbCrLf &
                "            T.Income AS tlkpPovertyThreshold_Income, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREEntities.PovertyThresholds AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for PovertyThresholds. It maps store PovertyThresholdID back to ID and copies
        ''' FamilySize and Income unchanged.
        ''' </summary>
        Private Shared Function GetView574() As DbMappingView
            ' SELECT VALUE makes the query yield the constructed PovertyThreshold entities
            ' themselves, rather than one-column rows that wrap them.
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing PovertyThresholds" & vbCrLf &
                "        [CAREData.PovertyThreshold](T1.PovertyThreshold_ID, T1.PovertyThreshold_FamilySize, T1.PovertyThreshold_Income)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.PovertyThresholdID AS PovertyThreshold_ID, " & vbCrLf &
                "            T.FamilySize AS PovertyThreshold_FamilySize, " & vbCrLf &
                "            T.Income AS PovertyThreshold_Income, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpPovertyThreshold AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for tlkpProviderNOATemplate, built from ProviderNOATemplates. Its nine
        ''' columns appear in the same order on both sides, and only ID is renamed, to
        ''' ProviderNOATemplateID. It is the inverse of GetView576.
        ''' </summary>
        Private Shared Function GetView575() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing tlkpProviderNOATemplate" & vbCrLf &
                "        [CAREData.Store.tlkpProviderNOATemplate](T1.tlkpProviderNOATemplate_ProviderNOATemplateID, T1.tlkpProviderNOATemplate_NOA, T1.tlkpProviderNOATemplate_NOATermination, T1.tlkpProviderNOATemplate_Certificate, T1.tlkpProviderNOATemplate_RequestForDocumentation, T1.tlkpProviderNOATemplate_TemplateType, T1.tlkpProviderNOATemplate_Spanish, T1.tlkpProviderNOATemplate_NOAText, T1.tlkpProviderNOATemplate_Letter)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ID AS tlkpProviderNOATemplate_ProviderNOATemplateID, " & vbCrLf &
                "            T.NOA AS tlkpProviderNOATemplate_NOA, " & vbCrLf &
                "            T.NOATermination AS tlkpProviderNOATemplate_NOATermination, " & vbCrLf &
                "            T.Certificate AS tlkpProviderNOATemplate_Certificate, " & vbCrLf &
                "            T.RequestForDocumentation AS tlkpProviderNOATemplate_RequestForDocumentation, " & vbCrLf &
                "            T.TemplateType AS tlkpProviderNOATemplate_TemplateType, " & vbCrLf &
                "            T.Spanish AS tlkpProviderNOATemplate_Spanish, " & vbCrLf &
                "            T.NOAText AS tlkpProviderNOATemplate_NOAText, " & vbCrLf &
                "            T.Letter AS tlkpProviderNOATemplate_Letter, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREEntities.ProviderNOATemplates AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for ProviderNOATemplates. Adding a column to the table means adding an alias
        ''' in the inner SELECT and an argument at the matching constructor position here. The same
        ''' change must also be made in GetView575, or the column will be read but never saved.
        ''' </summary>
        Private Shared Function GetView576() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing ProviderNOATemplates" & vbCrLf &
                "        [CAREData.ProviderNOATemplate](T1.ProviderNOATemplate_ID, T1.ProviderNOATemplate_NOA, T1.ProviderNOATemplate_NOATermination, T1.ProviderNOATemplate_Certificate, T1.ProviderNOATemplate_RequestForDocumentation, T1.ProviderNOATemplate_TemplateType, T1.ProviderNOATemplate_Spanish, T1.ProviderNOATemplate_NOAText, T1.ProviderNOATemplate_Letter)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ProviderNOATemplateID AS ProviderNOATemplate_ID, " & vbCrLf &
                "            T.NOA AS ProviderNOATemplate_NOA, " & vbCrLf &
                "            T.NOATermination AS ProviderNOATemplate_NOATermination, " & vbCrLf &
                "            T.Certificate AS ProviderNOATemplate_Certificate, " & vbCrLf &
                "            T.RequestForDocumentation AS ProviderNOATemplate_RequestForDocumentation, " & vbCrLf &
                "            T.TemplateType AS ProviderNOATemplate_TemplateType, " & vbCrLf &
                "            T.Spanish AS ProviderNOATemplate_Spanish, " & vbCrLf &
                "            T.NOAText AS ProviderNOATemplate_NOAText, " & vbCrLf &
                "            T.Letter AS ProviderNOATemplate_Letter, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpProviderNOATemplate AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for tlkpRank, built from Ranks. The entity property Value is written as
        ''' T.[Value] because VALUE is an Entity SQL keyword, as in SELECT VALUE; without the
        ''' brackets the view would not parse. That value lands in the store's Rank column, and ID
        ''' becomes RankID.
        ''' </summary>
        Private Shared Function GetView577() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing tlkpRank" & vbCrLf &
                "        [CAREData.Store.tlkpRank](T1.tlkpRank_RankID, T1.tlkpRank_EffectiveDate, T1.tlkpRank_FamilySize, T1.tlkpRank_FamilyIncome, T1.tlkpRank_Rank, T1.tlkpRank_Percentile)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ID AS tlkpRank_RankID, " & vbCrLf &
                "            T.EffectiveDate AS tlkpRank_EffectiveDate, " & vbCrLf &
                "            T.FamilySize AS tlkpRank_FamilySize, " & vbCrLf &
                "            T.FamilyIncome AS tlkpRank_FamilyIncome, " & vbCrLf &
                "            T.[Value] AS tlkpRank_Rank, " & vbCrLf &
                "            T.Percentile AS tlkpRank_Percentile, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREEntities.Ranks AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for Ranks. It maps store RankID to ID and the store's Rank column to the
        ''' entity's Value property. The source column Rank is not a keyword, so it needs no
        ''' brackets here.
        ''' </summary>
        Private Shared Function GetView578() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing Ranks" & vbCrLf &
                "        [CAREData.Rank](T1.Rank_ID, T1.Rank_EffectiveDate, T1.Rank_FamilySize, T1.Rank_FamilyIncome, T1.Rank_Value, T1.Rank_Percentile)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.RankID AS Rank_ID, " & vbCrLf &
                "            T.EffectiveDate AS Rank_EffectiveDate, " & vbCrLf &
                "            T.FamilySize AS Rank_FamilySize, " & vbCrLf &
                "            T.FamilyIncome AS Rank_FamilyIncome, " & vbCrLf &
                "            T.Rank AS Rank_Value, " & vbCrLf &
                "            T.Percentile AS Rank_Percentile, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpRank AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for tlkpScheduleMemo, built from ScheduleMemos. Three renames apply: ID
        ''' becomes ScheduleMemoID, Type becomes ScheduleMemoType, and Text becomes ScheduleMemo.
        ''' </summary>
        Private Shared Function GetView579() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing tlkpScheduleMemo" & vbCrLf &
                "        [CAREData.Store.tlkpScheduleMemo](T1.tlkpScheduleMemo_ScheduleMemoID, T1.tlkpScheduleMemo_ScheduleMemoType, T1.tlkpScheduleMemo_ScheduleMemo)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ID AS tlkpScheduleMemo_ScheduleMemoID, " & vbCrLf &
                "            T.Type AS tlkpScheduleMemo_ScheduleMemoType, " & vbCrLf &
                "            T.Text AS tlkpScheduleMemo_ScheduleMemo, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREEntities.ScheduleMemos AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for ScheduleMemos. The table's column named ScheduleMemo, which shares the
        ''' entity's name, becomes the entity's Text property, while ScheduleMemoType becomes Type.
        ''' </summary>
        Private Shared Function GetView580() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing ScheduleMemos" & vbCrLf &
                "        [CAREData.ScheduleMemo](T1.ScheduleMemo_ID, T1.ScheduleMemo_Type, T1.ScheduleMemo_Text)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ScheduleMemoID AS ScheduleMemo_ID, " & vbCrLf &
                "            T.ScheduleMemoType AS ScheduleMemo_Type, " & vbCrLf &
                "            T.ScheduleMemo AS ScheduleMemo_Text, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpScheduleMemo AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for tlkpTimeSheetText, built from AttendanceSheetTexts. ID becomes
        ''' TimeSheetTextID and Text becomes TimeSheetText.
        ''' </summary>
        Private Shared Function GetView581() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing tlkpTimeSheetText" & vbCrLf &
                "        [CAREData.Store.tlkpTimeSheetText](T1.tlkpTimeSheetText_TimeSheetTextID, T1.tlkpTimeSheetText_TimeSheetText)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ID AS tlkpTimeSheetText_TimeSheetTextID, " & vbCrLf &
                "            T.Text AS tlkpTimeSheetText_TimeSheetText, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREEntities.AttendanceSheetTexts AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for AttendanceSheetTexts. It is the reverse of GetView581: TimeSheetTextID
        ''' becomes ID and TimeSheetText becomes Text.
        ''' </summary>
        Private Shared Function GetView582() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing AttendanceSheetTexts" & vbCrLf &
                "        [CAREData.AttendanceSheetText](T1.AttendanceSheetText_ID, T1.AttendanceSheetText_Text)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.TimeSheetTextID AS AttendanceSheetText_ID, " & vbCrLf &
                "            T.TimeSheetText AS AttendanceSheetText_Text, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpTimeSheetText AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for tlkpVendorType, built from VendorTypes. The entity has two identifiers:
        ''' its ID goes to the table's ID column, while its Code goes to the table's VendorTypeID
        ''' column. For example, an entity with ID 7 and Code 12 is written with ID 7 and
        ''' VendorTypeID 12. Name goes to VendorType, and GLNumber is unchanged.
        ''' </summary>
        Private Shared Function GetView583() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing tlkpVendorType" & vbCrLf &
                "        [CAREData.Store.tlkpVendorType](T1.tlkpVendorType_ID, T1.tlkpVendorType_VendorTypeID, T1.tlkpVendorType_VendorType, T1.tlkpVendorType_GLNumber)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ID AS tlkpVendorType_ID, " & vbCrLf &
                "            T.Code AS tlkpVendorType_VendorTypeID, " & vbCrLf &
                "            T.Name AS tlkpVendorType_VendorType, " & vbCrLf &
                "            T.GLNumber AS tlkpVendorType_GLNumber, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREEntities.VendorTypes AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for VendorTypes. It maps VendorTypeID to Code, not to ID, because the table's
        ''' own ID column already feeds the entity's ID.
        ''' </summary>
        Private Shared Function GetView584() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing VendorTypes" & vbCrLf &
                "        [CAREData.VendorType](T1.VendorType_ID, T1.VendorType_Code, T1.VendorType_Name, T1.VendorType_GLNumber)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ID AS VendorType_ID, " & vbCrLf &
                "            T.VendorTypeID AS VendorType_Code, " & vbCrLf &
                "            T.VendorType AS VendorType_Name, " & vbCrLf &
                "            T.GLNumber AS VendorType_GLNumber, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpVendorType AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for tblCheck, built from Checks. ID, Number, Date and PrintedDate gain a
        ''' Check prefix (CheckID, CheckNumber, CheckDate, CheckPrintedDate). The other five columns
        ''' keep their names, and all nine values are in the same order on both sides.
        ''' </summary>
        Private Shared Function GetView585() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing tblCheck" & vbCrLf &
                "        [CAREData.Store.tblCheck](T1.tblCheck_CheckID, T1.tblCheck_CheckNumber, T1.tblCheck_BankAccountID, T1.tblCheck_CheckDate, T1.tblCheck_CheckPrintedDate, T1.tblCheck_DirectDeposit, T1.tblCheck_Void, T1.tblCheck_VoidDate, T1.tblCheck_Reconciled)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ID AS tblCheck_CheckID, " & vbCrLf &
                "            T.Number AS tblCheck_CheckNumber, " & vbCrLf &
                "            T.BankAccountID AS tblCheck_BankAccountID, " & vbCrLf &
                "            T.Date AS tblCheck_CheckDate, " & vbCrLf &
                "            T.PrintedDate AS tblCheck_CheckPrintedDate, " & vbCrLf &
                "            T.DirectDeposit AS tblCheck_DirectDeposit, " & vbCrLf &
                "            T.Void AS tblCheck_Void, " & vbCrLf &
                "            T.VoidDate AS tblCheck_VoidDate, " & vbCrLf &
                "            T.Reconciled AS tblCheck_Reconciled, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREEntities.Checks AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for Checks. It strips the Check prefix from CheckID, CheckNumber, CheckDate
        ''' and CheckPrintedDate. BankAccountID, DirectDeposit, Void, VoidDate and Reconciled are
        ''' copied as they are.
        ''' </summary>
        Private Shared Function GetView586() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing Checks" & vbCrLf &
                "        [CAREData.Check](T1.Check_ID, T1.Check_Number, T1.Check_BankAccountID, T1.Check_Date, T1.Check_PrintedDate, T1.Check_DirectDeposit, T1.Check_Void, T1.Check_VoidDate, T1.Check_Reconciled)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.CheckID AS Check_ID, " & vbCrLf &
                "            T.CheckNumber AS Check_Number, " & vbCrLf &
                "            T.BankAccountID AS Check_BankAccountID, " & vbCrLf &
                "            T.CheckDate AS Check_Date, " & vbCrLf &
                "            T.CheckPrintedDate AS Check_PrintedDate, " & vbCrLf &
                "            T.DirectDeposit AS Check_DirectDeposit, " & vbCrLf &
                "            T.Void AS Check_Void, " & vbCrLf &
                "            T.VoidDate AS Check_VoidDate, " & vbCrLf &
                "            T.Reconciled AS Check_Reconciled, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tblCheck AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for tblPersonalRights_Header, built from PersonalRightsReportHeaders. All
        ''' six columns keep their names, and neither side has an ID column, unlike the other tables
        ''' mapped here.
        ''' </summary>
        Private Shared Function GetView587() As DbMappingView
            ' These aliases contain a dot, so they are bracketed both where they are defined and
            ' where T1 reads them. Without the brackets, T1.tblPersonalRights_Header.DivisionID
            ' would read as a member access through a property named tblPersonalRights_Header.
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing tblPersonalRights_Header" & vbCrLf &
                "        [CAREData.Store.tblPersonalRights_Header](T1.[tblPersonalRights_Header.DivisionID], T1.[tblPersonalRights_Header.PhoneNumber], T1.[tblPersonalRights_Header.AgencyName], T1.[tblPersonalRights_Header.Address], T1.[tblPersonalRights_Header.City], T1.[tblPersonalRights_Header.Zip])" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.DivisionID AS [tblPersonalRights_Header.DivisionID], " & vbCrLf &
                "            T.PhoneNumber AS [tblPersonalRights_Header.PhoneNumber], " & vbCrLf &
                "            T.AgencyName AS [tblPersonalRights_Header.AgencyName], " & vbCrLf &
                "            T.Address AS [tblPersonalRights_Header.Address], " & vbCrLf &
                "            T.City AS [tblPersonalRights_Header.City], " & vbCrLf &
                "            T.Zip AS [tblPersonalRights_Header.Zip], " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREEntities.PersonalRightsReportHeaders AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for PersonalRightsReportHeaders. It copies the same six columns. Its aliases
        ''' use underscores instead of dots, so they need no brackets.
        ''' </summary>
        Private Shared Function GetView588() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing PersonalRightsReportHeaders" & vbCrLf &
                "        [CAREData.PersonalRightsReportHeader](T1.PersonalRightsReportHeader_DivisionID, T1.PersonalRightsReportHeader_PhoneNumber, T1.PersonalRightsReportHeader_AgencyName, T1.PersonalRightsReportHeader_Address, T1.PersonalRightsReportHeader_City, T1.PersonalRightsReportHeader_Zip)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.DivisionID AS PersonalRightsReportHeader_DivisionID, " & vbCrLf &
                "            T.PhoneNumber AS PersonalRightsReportHeader_PhoneNumber, " & vbCrLf &
                "            T.AgencyName AS PersonalRightsReportHeader_AgencyName, " & vbCrLf &
                "            T.Address AS PersonalRightsReportHeader_Address, " & vbCrLf &
                "            T.City AS PersonalRightsReportHeader_City, " & vbCrLf &
                "            T.Zip AS PersonalRightsReportHeader_Zip, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tblPersonalRights_Header AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for tlkpProviderPaymentQueueDisplay, built from
        ''' ProviderPaymentQueueDisplayItems. ID becomes DisplayID and Name becomes DisplayName,
        ''' while DefaultLabel and ColumnSize pass through.
        ''' </summary>
        Private Shared Function GetView589() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing tlkpProviderPaymentQueueDisplay" & vbCrLf &
                "        [CAREData.Store.tlkpProviderPaymentQueueDisplay](T1.tlkpProviderPaymentQueueDisplay_DisplayID, T1.tlkpProviderPaymentQueueDisplay_DisplayName, T1.tlkpProviderPaymentQueueDisplay_DefaultLabel, T1.tlkpProviderPaymentQueueDisplay_ColumnSize)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ID AS tlkpProviderPaymentQueueDisplay_DisplayID, " & vbCrLf &
                "            T.Name AS tlkpProviderPaymentQueueDisplay_DisplayName, " & vbCrLf &
                "            T.DefaultLabel AS tlkpProviderPaymentQueueDisplay_DefaultLabel, " & vbCrLf &
                "            T.ColumnSize AS tlkpProviderPaymentQueueDisplay_ColumnSize, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREEntities.ProviderPaymentQueueDisplayItems AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for ProviderPaymentQueueDisplayItems. It maps DisplayID and DisplayName back
        ''' to ID and Name, in the same four-argument order as GetView589.
        ''' </summary>
        Private Shared Function GetView590() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing ProviderPaymentQueueDisplayItems" & vbCrLf &
                "        [CAREData.ProviderPaymentQueueDisplayItem](T1.ProviderPaymentQueueDisplayItem_ID, T1.ProviderPaymentQueueDisplayItem_Name, T1.ProviderPaymentQueueDisplayItem_DefaultLabel, T1.ProviderPaymentQueueDisplayItem_ColumnSize)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.DisplayID AS ProviderPaymentQueueDisplayItem_ID, " & vbCrLf &
                "            T.DisplayName AS ProviderPaymentQueueDisplayItem_Name, " & vbCrLf &
                "            T.DefaultLabel AS ProviderPaymentQueueDisplayItem_DefaultLabel, " & vbCrLf &
                "            T.ColumnSize AS ProviderPaymentQueueDisplayItem_ColumnSize, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpProviderPaymentQueueDisplay AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for tlkpVoucherHistoryDisplay, built from VoucherHistoryDisplayItems. It has
        ''' the same four-column shape and renames as GetView589 (ID to DisplayID, Name to
        ''' DisplayName), but it reads and writes a separate set and table.
        ''' </summary>
        Private Shared Function GetView591() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing tlkpVoucherHistoryDisplay" & vbCrLf &
                "        [CAREData.Store.tlkpVoucherHistoryDisplay](T1.tlkpVoucherHistoryDisplay_DisplayID, T1.tlkpVoucherHistoryDisplay_DisplayName, T1.tlkpVoucherHistoryDisplay_DefaultLabel, T1.tlkpVoucherHistoryDisplay_ColumnSize)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ID AS tlkpVoucherHistoryDisplay_DisplayID, " & vbCrLf &
                "            T.Name AS tlkpVoucherHistoryDisplay_DisplayName, " & vbCrLf &
                "            T.DefaultLabel AS tlkpVoucherHistoryDisplay_DefaultLabel, " & vbCrLf &
                "            T.ColumnSize AS tlkpVoucherHistoryDisplay_ColumnSize, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREEntities.VoucherHistoryDisplayItems AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for VoucherHistoryDisplayItems, the inverse of GetView591. It maps DisplayID
        ''' to ID and DisplayName to Name, and copies DefaultLabel and ColumnSize.
        ''' </summary>
        Private Shared Function GetView592() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing VoucherHistoryDisplayItems" & vbCrLf &
                "        [CAREData.VoucherHistoryDisplayItem](T1.VoucherHistoryDisplayItem_ID, T1.VoucherHistoryDisplayItem_Name, T1.VoucherHistoryDisplayItem_DefaultLabel, T1.VoucherHistoryDisplayItem_ColumnSize)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.DisplayID AS VoucherHistoryDisplayItem_ID, " & vbCrLf &
                "            T.DisplayName AS VoucherHistoryDisplayItem_Name, " & vbCrLf &
                "            T.DefaultLabel AS VoucherHistoryDisplayItem_DefaultLabel, " & vbCrLf &
                "            T.ColumnSize AS VoucherHistoryDisplayItem_ColumnSize, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpVoucherHistoryDisplay AS T" & vbCrLf &
                "    ) AS T1")
        End Function
    End Class
End Namespace
