'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtTargetDataTable
        Inherits Global.System.Data.TypedTableBase(Of dsInstruments.dtTargetRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidTarget = New Global.System.Data.DataColumn("idTarget", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidTarget)
            Me.columnTargetName = New Global.System.Data.DataColumn("TargetName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetName)
            Me.columnTargetBackground_Top = New Global.System.Data.DataColumn("TargetBackground_Top", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetBackground_Top)
            Me.columnTargetBackground_Bottom = New Global.System.Data.DataColumn("TargetBackground_Bottom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetBackground_Bottom)
            Me.columnTargetImage_Back = New Global.System.Data.DataColumn("TargetImage_Back", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetImage_Back)
            Me.columnTargetImage_Front = New Global.System.Data.DataColumn("TargetImage_Front", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetImage_Front)
            Me.columnTargetImage_Mask = New Global.System.Data.DataColumn("TargetImage_Mask", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetImage_Mask)
            Me.columnTargetImage_PictoBack = New Global.System.Data.DataColumn("TargetImage_PictoBack", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetImage_PictoBack)
            Me.columnTargetImage_PictoFront = New Global.System.Data.DataColumn("TargetImage_PictoFront", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetImage_PictoFront)
            Me.columnTargetImage_PictoMask = New Global.System.Data.DataColumn("TargetImage_PictoMask", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetImage_PictoMask)
            Me.columnTargetImage_Lumi = New Global.System.Data.DataColumn("TargetImage_Lumi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetImage_Lumi)
            Me.columnForce_To_Foveal_View = New Global.System.Data.DataColumn("Force_To_Foveal_View", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForce_To_Foveal_View)
            Me.columnForced_FixationPoint_X = New Global.System.Data.DataColumn("Forced_FixationPoint_X", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForced_FixationPoint_X)
            Me.columnForce_To_Foveal_View_GridColor = New Global.System.Data.DataColumn("Force_To_Foveal_View_GridColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForce_To_Foveal_View_GridColor)
            Me.columnForced_FixationPoint_Y = New Global.System.Data.DataColumn("Forced_FixationPoint_Y", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForced_FixationPoint_Y)
            Me.columnTargetImage_Back_Opacity = New Global.System.Data.DataColumn("TargetImage_Back_Opacity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetImage_Back_Opacity)
            Me.columnTargetImage_Front_Opacity = New Global.System.Data.DataColumn("TargetImage_Front_Opacity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetImage_Front_Opacity)
            Me.columnTargetImage_Picto_Opacity = New Global.System.Data.DataColumn("TargetImage_Picto_Opacity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetImage_Picto_Opacity)
            Me.columnTargetDetails_Line1 = New Global.System.Data.DataColumn("TargetDetails_Line1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetDetails_Line1)
            Me.columnTargetDetails_Line2 = New Global.System.Data.DataColumn("TargetDetails_Line2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetDetails_Line2)
            Me.columnTargetDetails_Line3 = New Global.System.Data.DataColumn("TargetDetails_Line3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetDetails_Line3)
            Me.columnTargetDetails_Line1_Size = New Global.System.Data.DataColumn("TargetDetails_Line1_Size", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetDetails_Line1_Size)
            Me.columnTargetDetails_Line2_Size = New Global.System.Data.DataColumn("TargetDetails_Line2_Size", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetDetails_Line2_Size)
            Me.columnTargetDetails_Line3_Size = New Global.System.Data.DataColumn("TargetDetails_Line3_Size", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetDetails_Line3_Size)
            Me.columnTargetSound_Launch = New Global.System.Data.DataColumn("TargetSound_Launch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetSound_Launch)
            Me.columnTargetSound_Hit = New Global.System.Data.DataColumn("TargetSound_Hit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetSound_Hit)
            Me.columnTargetSound_Miss = New Global.System.Data.DataColumn("TargetSound_Miss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetSound_Miss)
            Me.columnTargetOutline = New Global.System.Data.DataColumn("TargetOutline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetOutline)
            Me.columnTargetDistracter_OutlineColor = New Global.System.Data.DataColumn("TargetDistracter_OutlineColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetDistracter_OutlineColor)
            Me.columnTargetOutline_THICK_1 = New Global.System.Data.DataColumn("TargetOutline_THICK_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetOutline_THICK_1)
            Me.columnTargetOutline_THICK_2 = New Global.System.Data.DataColumn("TargetOutline_THICK_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetOutline_THICK_2)
            Me.columnTargetOutline_THICK_3 = New Global.System.Data.DataColumn("TargetOutline_THICK_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetOutline_THICK_3)
            Me.columnTargetSize = New Global.System.Data.DataColumn("TargetSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetSize)
            Me.columnTargetPosition = New Global.System.Data.DataColumn("TargetPosition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetPosition)
            Me.columnTargetPosition_Variability_Lower_Bound = New Global.System.Data.DataColumn("TargetPosition_Variability_Lower_Bound", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetPosition_Variability_Lower_Bound)
            Me.columnTargetPosition_Variability_Upper_Bound = New Global.System.Data.DataColumn("TargetPosition_Variability_Upper_Bound", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetPosition_Variability_Upper_Bound)
            Me.columnTargetPosition_variability_X = New Global.System.Data.DataColumn("TargetPosition_variability_X", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetPosition_variability_X)
            Me.columnTargetPosition_variability_Y = New Global.System.Data.DataColumn("TargetPosition_variability_Y", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetPosition_variability_Y)
            Me.columnForce_TargetPosition_Error = New Global.System.Data.DataColumn("Force_TargetPosition_Error", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForce_TargetPosition_Error)
            Me.columnFixColor = New Global.System.Data.DataColumn("FixColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixColor)
            Me.columnFixationSize = New Global.System.Data.DataColumn("FixationSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixationSize)
            Me.columnFixColor_Center = New Global.System.Data.DataColumn("FixColor_Center", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixColor_Center)
            Me.columnFixationSize_Center = New Global.System.Data.DataColumn("FixationSize_Center", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixationSize_Center)
            Me.columnFixColor_Hole = New Global.System.Data.DataColumn("FixColor_Hole", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixColor_Hole)
            Me.columnFixationSize_Hole = New Global.System.Data.DataColumn("FixationSize_Hole", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixationSize_Hole)
            Me.columnFixationOpacity = New Global.System.Data.DataColumn("FixationOpacity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixationOpacity)
            Me.columnFixOverwritesTarget = New Global.System.Data.DataColumn("FixOverwritesTarget", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixOverwritesTarget)
            Me.columnFixationShape = New Global.System.Data.DataColumn("FixationShape", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixationShape)
            Me.columnFixationBackground_Shape = New Global.System.Data.DataColumn("FixationBackground_Shape", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixationBackground_Shape)
            Me.columnFixationBackground_Color = New Global.System.Data.DataColumn("FixationBackground_Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixationBackground_Color)
            Me.columnFixationBackground_Size = New Global.System.Data.DataColumn("FixationBackground_Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixationBackground_Size)
            Me.columnFixationBackground_Opacity = New Global.System.Data.DataColumn("FixationBackground_Opacity", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixationBackground_Opacity)
            Me.columnFixationTarget_Shape = New Global.System.Data.DataColumn("FixationTarget_Shape", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixationTarget_Shape)
            Me.columnFixationTarget_OutlineColor = New Global.System.Data.DataColumn("FixationTarget_OutlineColor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixationTarget_OutlineColor)
            Me.columnFixationTarget_Outline = New Global.System.Data.DataColumn("FixationTarget_Outline", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixationTarget_Outline)
            Me.columnFixationTarget_Size = New Global.System.Data.DataColumn("FixationTarget_Size", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixationTarget_Size)
            Me.columnChoiceQuadrantList = New Global.System.Data.DataColumn("ChoiceQuadrantList", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoiceQuadrantList)
            Me.columnQuadrantSelectionList = New Global.System.Data.DataColumn("QuadrantSelectionList", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuadrantSelectionList)
            Me.columnNbReinforcers = New Global.System.Data.DataColumn("NbReinforcers", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNbReinforcers)
            Me.columndistance_TargetMask = New Global.System.Data.DataColumn("distance_TargetMask", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndistance_TargetMask)
            Me.columnTargetValue = New Global.System.Data.DataColumn("TargetValue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetValue)
            Me.columnCorrectChoice = New Global.System.Data.DataColumn("CorrectChoice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorrectChoice)
            Me.columnShowStatistics = New Global.System.Data.DataColumn("ShowStatistics", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowStatistics)
            Me.columnShowScore = New Global.System.Data.DataColumn("ShowScore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowScore)
            Me.columnScoreText = New Global.System.Data.DataColumn("ScoreText", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScoreText)
            Me.columnScoreSound = New Global.System.Data.DataColumn("ScoreSound", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScoreSound)
            Me.columnShowLag = New Global.System.Data.DataColumn("ShowLag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowLag)
            Me.columnLAGText = New Global.System.Data.DataColumn("LAGText", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAGText)
            Me.columnLAGSound = New Global.System.Data.DataColumn("LAGSound", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAGSound)
            Me.columnShowWrong = New Global.System.Data.DataColumn("ShowWrong", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowWrong)
            Me.columnWRONGText = New Global.System.Data.DataColumn("WRONGText", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWRONGText)
            Me.columnWRONGSound = New Global.System.Data.DataColumn("WRONGSound", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWRONGSound)
            Me.columnShowCue = New Global.System.Data.DataColumn("ShowCue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCue)
            Me.columnTargetCue_OutlineColor = New Global.System.Data.DataColumn("TargetCue_OutlineColor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetCue_OutlineColor)
            Me.columnTargetCue_Outline = New Global.System.Data.DataColumn("TargetCue_Outline", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetCue_Outline)
            Me.columnTargetPosition_variability_Cheating = New Global.System.Data.DataColumn("TargetPosition_variability_Cheating", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetPosition_variability_Cheating)
            Me.columnDisengageFix_Before_Display_Stimuli = New Global.System.Data.DataColumn("DisengageFix_Before_Display_Stimuli", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisengageFix_Before_Display_Stimuli)
            Me.columnDistracter_Number = New Global.System.Data.DataColumn("Distracter_Number", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistracter_Number)
            Me.columnDistracter_Values = New Global.System.Data.DataColumn("Distracter_Values", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistracter_Values)
            Me.columnDistracter_HasOutline = New Global.System.Data.DataColumn("Distracter_HasOutline", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistracter_HasOutline)
            Me.columnDistracter_OutlineColor = New Global.System.Data.DataColumn("Distracter_OutlineColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistracter_OutlineColor)
            Me.columnDistracter_Outline = New Global.System.Data.DataColumn("Distracter_Outline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistracter_Outline)
            Me.columnDistracterSize = New Global.System.Data.DataColumn("DistracterSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistracterSize)
            Me.columnTargetBackground_Top.Caption = "TargetBackground_Top"
            Me.columnTargetImage_PictoFront.AllowDBNull = False
            Me.columnTargetImage_PictoFront.DefaultValue = CType(0, Integer)
            Me.columnTargetImage_PictoMask.AllowDBNull = False
            Me.columnTargetImage_PictoMask.DefaultValue = CType(0, Integer)
            Me.columnFixOverwritesTarget.Caption = "FixOverwritesTarget"
            Me.columnFixationShape.Caption = "FixationShape"
            Me.columnFixationBackground_Shape.Caption = "FixationBackground_Shape"
            Me.columnFixationTarget_Shape.Caption = "FixationTarget_Shape"
            Me.columnFixationTarget_OutlineColor.Caption = "FixationTarget_OutlineColor"
            Me.columnChoiceQuadrantList.Caption = "ChoiceQuadrantList"
            Me.columnQuadrantSelectionList.Caption = "QuadrantSelectionList"
            Me.columnNbReinforcers.Caption = "NbReinforcers"
            Me.columnShowStatistics.Caption = "ShowStatistics"
            Me.columnShowScore.Caption = "ShowScore"
            Me.columnScoreText.Caption = "ScoreText"
            Me.columnScoreSound.Caption = "ScoreSound"
            Me.columnLAGSound.Caption = "LAGSound"
            Me.columnShowWrong.Caption = "ShowWrong"
            Me.columnWRONGSound.Caption = "WRONGSound"
            Me.columnShowCue.Caption = "ShowCue"
            Me.columnTargetCue_Outline.Caption = "TargetCue_Outline"
        End Sub
        
    End Class
    
End Class
