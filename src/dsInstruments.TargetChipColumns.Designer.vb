'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtTargetDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtTargetRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFullTargetID = New Global.System.Data.DataColumn("FullTargetID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFullTargetID)
            Me.columnTargetID = New Global.System.Data.DataColumn("TargetID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetID)
            Me.columnTargetMaster = New Global.System.Data.DataColumn("TargetMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMaster)
            Me.columnTargetName = New Global.System.Data.DataColumn("TargetName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetName)
            Me.columnTargetDescription = New Global.System.Data.DataColumn("TargetDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetDescription)
            Me.columnTargetVersion = New Global.System.Data.DataColumn("TargetVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetVersion)
            Me.columnGUICoreMin = New Global.System.Data.DataColumn("GUICoreMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGUICoreMin)
            Me.columnTargetCreationDate = New Global.System.Data.DataColumn("TargetCreationDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetCreationDate)
            Me.columnTargetChipName = New Global.System.Data.DataColumn("TargetChipName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetChipName)
            Me.columnTargetChipManufacturer = New Global.System.Data.DataColumn("TargetChipManufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetChipManufacturer)
            Me.columnTargetDeviceClass = New Global.System.Data.DataColumn("TargetDeviceClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetDeviceClass)
            Me.columnTargetOutputBits = New Global.System.Data.DataColumn("TargetOutputBits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetOutputBits)
            Me.columnResolution = New Global.System.Data.DataColumn("Resolution", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnResolution)
            Me.columnRefVoltage = New Global.System.Data.DataColumn("RefVoltage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRefVoltage)
            Me.columnTargetOutputLSB = New Global.System.Data.DataColumn("TargetOutputLSB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetOutputLSB)
            Me.columnTargetOutputMSB = New Global.System.Data.DataColumn("TargetOutputMSB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetOutputMSB)
            Me.columnTargetOutputCount = New Global.System.Data.DataColumn("TargetOutputCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetOutputCount)
            Me.columnTargetaFFrequency = New Global.System.Data.DataColumn("TargetAFFrequency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetaFFrequency)
            Me.columnTargetAFMaxGain = New Global.System.Data.DataColumn("TargetAFMaxGain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetAFMaxGain)
            Me.columnTargetmNemoFrequency = New Global.System.Data.DataColumn("TargetmNemoFrequency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetmNemoFrequency)
            Me.columnControlFrequency = New Global.System.Data.DataColumn("TargetControlFrequency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnControlFrequency)
            Me.columnTargetCores = New Global.System.Data.DataColumn("TargetCores", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetCores)
            Me.columnTargetMCLKDiv = New Global.System.Data.DataColumn("TargetMCLKDiv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMCLKDiv)
            Me.columnRCCDiv = New Global.System.Data.DataColumn("RCCDIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRCCDiv)
            Me.columnDACDiv = New Global.System.Data.DataColumn("DACDIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDACDiv)
            Me.columnCCDiv = New Global.System.Data.DataColumn("CCDIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCCDiv)
            Me.columnRTSDiv = New Global.System.Data.DataColumn("RTSDIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRTSDiv)
            Me.columnCoreClockSrc = New Global.System.Data.DataColumn("CoreClockSrc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCoreClockSrc)
            Me.columnExtClock = New Global.System.Data.DataColumn("ExtClock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnExtClock)
            Me.columnFlasher = New Global.System.Data.DataColumn("Flasher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFlasher)
            Me.columnUseExtOsc = New Global.System.Data.DataColumn("UseExtOsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUseExtOsc)
            Me.columninvOC1 = New Global.System.Data.DataColumn("invOC1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columninvOC1)
            Me.columnComplementaryPWM = New Global.System.Data.DataColumn("ComplementaryPWM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnComplementaryPWM)
            Me.columnPDMFR = New Global.System.Data.DataColumn("PDMFR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPDMFR)
            Me.columnCSB_ptr = New Global.System.Data.DataColumn("CSB_ptr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCSB_ptr)
            Me.columndsDDS_code = New Global.System.Data.DataColumn("dsDDS_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndsDDS_code)
            Me.columndsDDS_Phase_Tuner_Ratio = New Global.System.Data.DataColumn("dsDDS_Phase_Tuner_Ratio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndsDDS_Phase_Tuner_Ratio)
            Me.columnDACUpsamplingMode = New Global.System.Data.DataColumn("DACUpsamplingMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDACUpsamplingMode)
            Me.columnUseInternalRC = New Global.System.Data.DataColumn("UseInternalRC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUseInternalRC)
            Me.columnUseGenericStepUp = New Global.System.Data.DataColumn("UseGenericStepUp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUseGenericStepUp)
            Me.columnVinMx = New Global.System.Data.DataColumn("VinMx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVinMx)
            Me.columnBuckCtlREgenThreshold = New Global.System.Data.DataColumn("BuckCtlREgenThreshold", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBuckCtlREgenThreshold)
            Me.columnSlopeSenseResistor = New Global.System.Data.DataColumn("SlopeSenseResistor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSlopeSenseResistor)
            Me.columnBuckInductor = New Global.System.Data.DataColumn("BuckInductor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBuckInductor)
            Me.columnBuckCalibration = New Global.System.Data.DataColumn("BuckCalibration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBuckCalibration)
            Me.columnMisc = New Global.System.Data.DataColumn("Misc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMisc)
            Me.columnTargetMath_DAC_DIV_Parameters = New Global.System.Data.DataColumn("TargetMath_DAC_DIV_Parameters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_DAC_DIV_Parameters)
            Me.columnTargetMath_CPU_CLK_DIV_Parameters = New Global.System.Data.DataColumn("TargetMath_CPU_CLK_DIV_Parameters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_CPU_CLK_DIV_Parameters)
            Me.columnTargetMath_Real_Time_Clock_DIV_Parameters = New Global.System.Data.DataColumn("TargetMath_Real_Time_Clock_DIV_Parameters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Real_Time_Clock_DIV_Parameters)
            Me.columnTargetMath_Supersample_Clock_DIV_Parameters = New Global.System.Data.DataColumn("TargetMath_Supersample_Clock_DIV_Parameters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Supersample_Clock_DIV_Parameters)
            Me.columnTargetMath_PWM_Parameters = New Global.System.Data.DataColumn("TargetMath_PWM_Parameters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_PWM_Parameters)
            Me.columnTargetMath_DDS_Parameters = New Global.System.Data.DataColumn("TargetMath_DDS_Parameters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_DDS_Parameters)
            Me.columnTargetMath_Step_Up_Parameters = New Global.System.Data.DataColumn("TargetMath_Step_Up_Parameters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Step_Up_Parameters)
            Me.columnTargetMath_VDD_Mod_Parameters = New Global.System.Data.DataColumn("TargetMath_VDD_Mod_Parameters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_VDD_Mod_Parameters)
            Me.columnTargetMath_PDM_Parameters = New Global.System.Data.DataColumn("TargetMath_PDM_Parameters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_PDM_Parameters)
            Me.columnTargetMath_Audio_Parameters = New Global.System.Data.DataColumn("TargetMath_Audio_Parameters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Audio_Parameters)
            Me.columnTargetMath_Application_Parameter_0 = New Global.System.Data.DataColumn("TargetMath_Application_Parameter_0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Application_Parameter_0)
            Me.columnTargetMath_Application_Parameter_1 = New Global.System.Data.DataColumn("TargetMath_Application_Parameter_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Application_Parameter_1)
            Me.columnTargetMath_Application_Parameter_2 = New Global.System.Data.DataColumn("TargetMath_Application_Parameter_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Application_Parameter_2)
            Me.columnTargetMath_Application_Parameter_3 = New Global.System.Data.DataColumn("TargetMath_Application_Parameter_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Application_Parameter_3)
            Me.columnTargetMath_Startup_Gain_0 = New Global.System.Data.DataColumn("TargetMath_Startup_Gain_0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Startup_Gain_0)
            Me.columnTargetMath_Startup_Gain_1 = New Global.System.Data.DataColumn("TargetMath_Startup_Gain_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Startup_Gain_1)
            Me.columnTargetMath_Startup_Gain_2 = New Global.System.Data.DataColumn("TargetMath_Startup_Gain_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Startup_Gain_2)
            Me.columnTargetMath_Startup_Gain_3 = New Global.System.Data.DataColumn("TargetMath_Startup_Gain_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Startup_Gain_3)
            Me.columnTargetMath_PWM_Duty_Cycle_0 = New Global.System.Data.DataColumn("TargetMath_PWM_Duty_Cycle_0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_PWM_Duty_Cycle_0)
            Me.columnTargetMath_PWM_Duty_Cycle_1 = New Global.System.Data.DataColumn("TargetMath_PWM_Duty_Cycle_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_PWM_Duty_Cycle_1)
            Me.columnTargetMath_PWM_Duty_Cycle_2 = New Global.System.Data.DataColumn("TargetMath_PWM_Duty_Cycle_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_PWM_Duty_Cycle_2)
            Me.columnTargetMath_PWM_Duty_Cycle_3 = New Global.System.Data.DataColumn("TargetMath_PWM_Duty_Cycle_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_PWM_Duty_Cycle_3)
            Me.columnTargetMath_Phase_Increment_0 = New Global.System.Data.DataColumn("TargetMath_Phase_Increment_0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Phase_Increment_0)
            Me.columnTargetMath_Phase_Increment_1 = New Global.System.Data.DataColumn("TargetMath_Phase_Increment_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Phase_Increment_1)
            Me.columnTargetMath_Phase_Increment_2 = New Global.System.Data.DataColumn("TargetMath_Phase_Increment_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Phase_Increment_2)
            Me.columnTargetMath_Phase_Increment_3 = New Global.System.Data.DataColumn("TargetMath_Phase_Increment_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Phase_Increment_3)
            Me.columnPWMFrequency = New Global.System.Data.DataColumn("PWMFrequency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPWMFrequency)
            Me.columnCHOP_SiLo_0 = New Global.System.Data.DataColumn("CHOP_SiLo_0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCHOP_SiLo_0)
            Me.columnCHOP_SiLo_1 = New Global.System.Data.DataColumn("CHOP_SiLo_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCHOP_SiLo_1)
            Me.columnCHOP_SiLo_2 = New Global.System.Data.DataColumn("CHOP_SiLo_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCHOP_SiLo_2)
            Me.columnCHOP_SiLo_3 = New Global.System.Data.DataColumn("CHOP_SiLo_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCHOP_SiLo_3)
            Me.columnCHOP_SiHi_0 = New Global.System.Data.DataColumn("CHOP_SiHi_0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCHOP_SiHi_0)
            Me.columnCHOP_SiHi_1 = New Global.System.Data.DataColumn("CHOP_SiHi_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCHOP_SiHi_1)
            Me.columnCHOP_SiHi_2 = New Global.System.Data.DataColumn("CHOP_SiHi_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCHOP_SiHi_2)
            Me.columnCHOP_SiHi_3 = New Global.System.Data.DataColumn("CHOP_SiHi_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCHOP_SiHi_3)
            Me.columnCHOP_slope_0 = New Global.System.Data.DataColumn("CHOP_slope_0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCHOP_slope_0)
            Me.columnCHOP_slope_1 = New Global.System.Data.DataColumn("CHOP_slope_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCHOP_slope_1)
            Me.columnCHOP_slope_2 = New Global.System.Data.DataColumn("CHOP_slope_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCHOP_slope_2)
            Me.columnCHOP_slope_3 = New Global.System.Data.DataColumn("CHOP_slope_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCHOP_slope_3)
            Me.columnTargetSampleRate = New Global.System.Data.DataColumn("TargetSampleRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetSampleRate)
            Me.columnTargetScale = New Global.System.Data.DataColumn("TargetScale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetScale)
            Me.columnTargetrSet = New Global.System.Data.DataColumn("TargetrSet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetrSet)
            Me.columnTargetNumRates = New Global.System.Data.DataColumn("TargetNumRates", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetNumRates)
            Me.columnTargetMaxOver = New Global.System.Data.DataColumn("TargetMaxOver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMaxOver)
            Me.columnOversampleCtlComboBox = New Global.System.Data.DataColumn("OversampleCtlComboBox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOversampleCtlComboBox)
            Me.columnDeltaControlFrequency = New Global.System.Data.DataColumn("DeltaControlFrequency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDeltaControlFrequency)
            Me.columnTargetmNemoFrequencyComboBox = New Global.System.Data.DataColumn("TargetmNemoFrequencyComboBox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetmNemoFrequencyComboBox)
            Me.columnBINOffsetComboBox = New Global.System.Data.DataColumn("BINOffsetComboBox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBINOffsetComboBox)
            Me.columnSampleRate = New Global.System.Data.DataColumn("SampleRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSampleRate)
            Me.columnTargetNumOutputControls = New Global.System.Data.DataColumn("TargetNumOutputControls", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetNumOutputControls)
            Me.columnNumOutputBits = New Global.System.Data.DataColumn("NumOutputBits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNumOutputBits)
            Me.columnBasevDD = New Global.System.Data.DataColumn("BasevDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBasevDD)
            Me.columnhasOutputTrigger = New Global.System.Data.DataColumn("hasOutputTrigger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnhasOutputTrigger)
            Me.columnmComplementaryPWM = New Global.System.Data.DataColumn("mComplementaryPWM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnmComplementaryPWM)
            Me.columnAPBCallibration = New Global.System.Data.DataColumn("APBCallibration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAPBCallibration)
            Me.columnDefaultBrightness = New Global.System.Data.DataColumn("DefaultBrightness", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDefaultBrightness)
            Me.columnMinMHz = New Global.System.Data.DataColumn("MinMHz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMinMHz)
            Me.columnMaxMHz = New Global.System.Data.DataColumn("MaxMHz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMaxMHz)
            Me.columnTargetCPUCLKSrc = New Global.System.Data.DataColumn("TargetCPUCLKSrc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetCPUCLKSrc)
            Me.columnPIOChip0 = New Global.System.Data.DataColumn("PIOChip0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPIOChip0)
            Me.columnPIOChip1 = New Global.System.Data.DataColumn("PIOChip1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPIOChip1)
            Me.columnPIOCurrents = New Global.System.Data.DataColumn("PIOCurrents", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPIOCurrents)
            Me.columnAnalogControlPolarity = New Global.System.Data.DataColumn("AnalogControlPolarity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAnalogControlPolarity)
            Me.columnControllerExternalInterface = New Global.System.Data.DataColumn("ControllerExternalInterface", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnControllerExternalInterface)
            Me.columngamemakers = New Global.System.Data.DataColumn("gamemakers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columngamemakers)
            Me.columngamepad = New Global.System.Data.DataColumn("gamepad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columngamepad)
            Me.columnautofire = New Global.System.Data.DataColumn("autofire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnautofire)
            Me.columnOEM = New Global.System.Data.DataColumn("OEM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOEM)
            Me.columnMissingPin = New Global.System.Data.DataColumn("MissingPin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMissingPin)
            Me.columnEnabled = New Global.System.Data.DataColumn("Enabled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEnabled)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnComments)
            Me.columnSerialCheckCharFreerunVoltage = New Global.System.Data.DataColumn("SerialCheckCharFreerunVoltage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSerialCheckCharFreerunVoltage)
            Me.columnSerialCheckCharFrequency = New Global.System.Data.DataColumn("SerialCheckCharFrequency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSerialCheckCharFrequency)
            Me.columnTargetEnabled = New Global.System.Data.DataColumn("TargetEnabled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetEnabled)
            Me.columnTargetComments = New Global.System.Data.DataColumn("TargetComments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetComments)
            Me.columnTargetMath_Flasher_Quiescent_On_Time_0 = New Global.System.Data.DataColumn("TargetMath_Flasher_Quiescent_On_Time_0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Flasher_Quiescent_On_Time_0)
            Me.columnTargetMath_Flasher_Quiescent_On_Time_1 = New Global.System.Data.DataColumn("TargetMath_Flasher_Quiescent_On_Time_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Flasher_Quiescent_On_Time_1)
            Me.columnTargetMath_Flasher_Quiescent_On_Time_2 = New Global.System.Data.DataColumn("TargetMath_Flasher_Quiescent_On_Time_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Flasher_Quiescent_On_Time_2)
            Me.columnTargetMath_Flasher_Quiescent_On_Time_3 = New Global.System.Data.DataColumn("TargetMath_Flasher_Quiescent_On_Time_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Flasher_Quiescent_On_Time_3)
            Me.columnTargetMath_Flasher_Quiescent_Off_Time_0 = New Global.System.Data.DataColumn("TargetMath_Flasher_Quiescent_Off_Time_0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Flasher_Quiescent_Off_Time_0)
            Me.columnTargetMath_Flasher_Quiescent_Off_Time_1 = New Global.System.Data.DataColumn("TargetMath_Flasher_Quiescent_Off_Time_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Flasher_Quiescent_Off_Time_1)
            Me.columnTargetMath_Flasher_Quiescent_Off_Time_2 = New Global.System.Data.DataColumn("TargetMath_Flasher_Quiescent_Off_Time_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Flasher_Quiescent_Off_Time_2)
            Me.columnTargetMath_Flasher_Quiescent_Off_Time_3 = New Global.System.Data.DataColumn("TargetMath_Flasher_Quiescent_Off_Time_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Flasher_Quiescent_Off_Time_3)
            Me.columnTargetMath_Flasher_Active_On_Time_0 = New Global.System.Data.DataColumn("TargetMath_Flasher_Active_On_Time_0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Flasher_Active_On_Time_0)
            Me.columnTargetMath_Flasher_Active_On_Time_1 = New Global.System.Data.DataColumn("TargetMath_Flasher_Active_On_Time_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Flasher_Active_On_Time_1)
            Me.columnTargetMath_Flasher_Active_On_Time_2 = New Global.System.Data.DataColumn("TargetMath_Flasher_Active_On_Time_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Flasher_Active_On_Time_2)
            Me.columnTargetMath_Flasher_Active_On_Time_3 = New Global.System.Data.DataColumn("TargetMath_Flasher_Active_On_Time_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Flasher_Active_On_Time_3)
            Me.columnTargetMath_Flasher_Active_Off_Time_0 = New Global.System.Data.DataColumn("TargetMath_Flasher_Active_Off_Time_0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Flasher_Active_Off_Time_0)
            Me.columnTargetMath_Flasher_Active_Off_Time_1 = New Global.System.Data.DataColumn("TargetMath_Flasher_Active_Off_Time_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Flasher_Active_Off_Time_1)
            Me.columnTargetMath_Flasher_Active_Off_Time_2 = New Global.System.Data.DataColumn("TargetMath_Flasher_Active_Off_Time_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Flasher_Active_Off_Time_2)
            Me.columnTargetMath_Flasher_Active_Off_Time_3 = New Global.System.Data.DataColumn("TargetMath_Flasher_Active_Off_Time_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTargetMath_Flasher_Active_Off_Time_3)
            Me.columnP_Current_Base_mA = New Global.System.Data.DataColumn("P_Current_Base_mA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnP_Current_Base_mA)
            Me.columnP_Current_Active_mA = New Global.System.Data.DataColumn("P_Current_Active_mA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnP_Current_Active_mA)
            Me.columnP_Current_Sleep_mA = New Global.System.Data.DataColumn("P_Current_Sleep_mA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnP_Current_Sleep_mA)
            Me.columnPowerSave = New Global.System.Data.DataColumn("PowerSave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPowerSave)
            Me.columnEmbeddedFirmware = New Global.System.Data.DataColumn("EmbeddedFirmware", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEmbeddedFirmware)
            Me.columnMaxDefsPerConfiguration = New Global.System.Data.DataColumn("MaxDefsPerConfiguration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMaxDefsPerConfiguration)
            Me.columnMaxConfigurations = New Global.System.Data.DataColumn("MaxConfigurations", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMaxConfigurations)
            Me.columnMaxUserPrograms = New Global.System.Data.DataColumn("MaxUserPrograms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMaxUserPrograms)
            Me.columnMaxCommandsPerUserProgram = New Global.System.Data.DataColumn("MaxCommandsPerUserProgram", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMaxCommandsPerUserProgram)
            Me.columnMaxUserProgramLoops = New Global.System.Data.DataColumn("MaxUserProgramLoops", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMaxUserProgramLoops)
            Me.columnFactoryFirmware = New Global.System.Data.DataColumn("FactoryFirmware", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFactoryFirmware)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFullTargetID}, true))
            Me.columnFullTargetID.AllowDBNull = false
            Me.columnFullTargetID.Unique = true
            Me.columnTargetID.MaxLength = 255
            Me.columnTargetMaster.MaxLength = 255
            Me.columnTargetName.MaxLength = 255
            Me.columnTargetDescription.MaxLength = 255
            Me.columnTargetVersion.MaxLength = 255
            Me.columnGUICoreMin.MaxLength = 255
            Me.columnTargetCreationDate.MaxLength = 255
            Me.columnTargetChipName.MaxLength = 255
            Me.columnTargetChipManufacturer.MaxLength = 255
            Me.columnTargetDeviceClass.MaxLength = 255
            Me.columnTargetOutputBits.MaxLength = 255
            Me.columnResolution.MaxLength = 255
            Me.columnRefVoltage.MaxLength = 255
            Me.columnTargetOutputLSB.MaxLength = 255
            Me.columnTargetOutputMSB.MaxLength = 255
            Me.columnTargetOutputCount.MaxLength = 255
            Me.columnTargetaFFrequency.MaxLength = 255
            Me.columnTargetAFMaxGain.MaxLength = 255
            Me.columnTargetmNemoFrequency.MaxLength = 255
            Me.columnControlFrequency.MaxLength = 255
            Me.columnTargetCores.MaxLength = 255
            Me.columnTargetMCLKDiv.MaxLength = 255
            Me.columnRCCDiv.MaxLength = 255
            Me.columnDACDiv.MaxLength = 255
            Me.columnCCDiv.MaxLength = 255
            Me.columnRTSDiv.MaxLength = 255
            Me.columnCoreClockSrc.MaxLength = 255
            Me.columnExtClock.MaxLength = 255
            Me.columnFlasher.MaxLength = 255
            Me.columnUseExtOsc.MaxLength = 255
            Me.columninvOC1.MaxLength = 255
            Me.columnComplementaryPWM.MaxLength = 255
            Me.columnPDMFR.MaxLength = 255
            Me.columnCSB_ptr.MaxLength = 255
            Me.columndsDDS_code.MaxLength = 255
            Me.columndsDDS_Phase_Tuner_Ratio.MaxLength = 255
            Me.columnDACUpsamplingMode.MaxLength = 255
            Me.columnUseInternalRC.MaxLength = 255
            Me.columnUseGenericStepUp.MaxLength = 255
            Me.columnVinMx.MaxLength = 255
            Me.columnBuckCtlREgenThreshold.MaxLength = 255
            Me.columnSlopeSenseResistor.MaxLength = 255
            Me.columnBuckInductor.MaxLength = 255
            Me.columnBuckCalibration.MaxLength = 255
            Me.columnMisc.MaxLength = 255
            Me.columnTargetMath_DAC_DIV_Parameters.MaxLength = 255
            Me.columnTargetMath_CPU_CLK_DIV_Parameters.MaxLength = 255
            Me.columnTargetMath_Real_Time_Clock_DIV_Parameters.MaxLength = 255
            Me.columnTargetMath_Supersample_Clock_DIV_Parameters.MaxLength = 255
            Me.columnTargetMath_PWM_Parameters.MaxLength = 255
            Me.columnTargetMath_DDS_Parameters.MaxLength = 255
            Me.columnTargetMath_Step_Up_Parameters.MaxLength = 255
            Me.columnTargetMath_VDD_Mod_Parameters.MaxLength = 255
            Me.columnTargetMath_PDM_Parameters.MaxLength = 255
            Me.columnTargetMath_Audio_Parameters.MaxLength = 255
            Me.columnTargetMath_Application_Parameter_0.MaxLength = 255
            Me.columnTargetMath_Application_Parameter_1.MaxLength = 255
            Me.columnTargetMath_Application_Parameter_2.MaxLength = 255
            Me.columnTargetMath_Application_Parameter_3.MaxLength = 255
            Me.columnTargetMath_Startup_Gain_0.MaxLength = 255
            Me.columnTargetMath_Startup_Gain_1.MaxLength = 255
            Me.columnTargetMath_Startup_Gain_2.MaxLength = 255
            Me.columnTargetMath_Startup_Gain_3.MaxLength = 255
            Me.columnTargetMath_PWM_Duty_Cycle_0.MaxLength = 255
            Me.columnTargetMath_PWM_Duty_Cycle_1.MaxLength = 255
            Me.columnTargetMath_PWM_Duty_Cycle_2.MaxLength = 255
            Me.columnTargetMath_PWM_Duty_Cycle_3.MaxLength = 255
            Me.columnTargetMath_Phase_Increment_0.MaxLength = 255
            Me.columnTargetMath_Phase_Increment_1.MaxLength = 255
            Me.columnTargetMath_Phase_Increment_2.MaxLength = 255
            Me.columnTargetMath_Phase_Increment_3.MaxLength = 255
            Me.columnPWMFrequency.MaxLength = 255
            Me.columnCHOP_SiLo_0.MaxLength = 255
            Me.columnCHOP_SiLo_1.MaxLength = 255
            Me.columnCHOP_SiLo_2.MaxLength = 255
            Me.columnCHOP_SiLo_3.MaxLength = 255
            Me.columnCHOP_SiHi_0.MaxLength = 255
            Me.columnCHOP_SiHi_1.MaxLength = 255
            Me.columnCHOP_SiHi_2.MaxLength = 255
            Me.columnCHOP_SiHi_3.MaxLength = 255
            Me.columnCHOP_slope_0.MaxLength = 255
            Me.columnCHOP_slope_1.MaxLength = 255
            Me.columnCHOP_slope_2.MaxLength = 255
            Me.columnCHOP_slope_3.MaxLength = 255
            Me.columnTargetSampleRate.MaxLength = 255
            Me.columnTargetScale.MaxLength = 255
            Me.columnTargetrSet.MaxLength = 255
            Me.columnTargetNumRates.MaxLength = 255
            Me.columnTargetMaxOver.MaxLength = 255
            Me.columnOversampleCtlComboBox.MaxLength = 255
            Me.columnDeltaControlFrequency.MaxLength = 255
            Me.columnTargetmNemoFrequencyComboBox.MaxLength = 255
            Me.columnBINOffsetComboBox.MaxLength = 255
            Me.columnSampleRate.MaxLength = 255
            Me.columnTargetNumOutputControls.MaxLength = 255
            Me.columnNumOutputBits.MaxLength = 255
            Me.columnBasevDD.MaxLength = 255
            Me.columnhasOutputTrigger.MaxLength = 255
            Me.columnmComplementaryPWM.MaxLength = 255
            Me.columnAPBCallibration.MaxLength = 255
            Me.columnDefaultBrightness.MaxLength = 255
            Me.columnMinMHz.MaxLength = 255
            Me.columnMaxMHz.MaxLength = 255
            Me.columnTargetCPUCLKSrc.MaxLength = 255
            Me.columnPIOChip0.MaxLength = 255
            Me.columnPIOChip1.MaxLength = 255
            Me.columnPIOCurrents.MaxLength = 255
            Me.columnAnalogControlPolarity.MaxLength = 255
            Me.columnControllerExternalInterface.MaxLength = 255
            Me.columngamemakers.MaxLength = 255
            Me.columngamepad.MaxLength = 255
            Me.columnautofire.MaxLength = 255
            Me.columnOEM.MaxLength = 255
            Me.columnMissingPin.MaxLength = 255
            Me.columnEnabled.MaxLength = 255
            Me.columnComments.MaxLength = 255
            Me.columnSerialCheckCharFreerunVoltage.MaxLength = 255
            Me.columnSerialCheckCharFrequency.MaxLength = 255
            Me.columnTargetEnabled.MaxLength = 255
            Me.columnTargetComments.MaxLength = 255
            Me.columnTargetMath_Flasher_Quiescent_On_Time_0.MaxLength = 255
            Me.columnTargetMath_Flasher_Quiescent_On_Time_1.MaxLength = 255
            Me.columnTargetMath_Flasher_Quiescent_On_Time_2.MaxLength = 255
            Me.columnTargetMath_Flasher_Quiescent_On_Time_3.MaxLength = 255
            Me.columnTargetMath_Flasher_Quiescent_Off_Time_0.MaxLength = 255
            Me.columnTargetMath_Flasher_Quiescent_Off_Time_1.MaxLength = 255
            Me.columnTargetMath_Flasher_Quiescent_Off_Time_2.MaxLength = 255
            Me.columnTargetMath_Flasher_Quiescent_Off_Time_3.MaxLength = 255
            Me.columnTargetMath_Flasher_Active_On_Time_0.MaxLength = 255
            Me.columnTargetMath_Flasher_Active_On_Time_1.MaxLength = 255
            Me.columnTargetMath_Flasher_Active_On_Time_2.MaxLength = 255
            Me.columnTargetMath_Flasher_Active_On_Time_3.MaxLength = 255
            Me.columnTargetMath_Flasher_Active_Off_Time_0.MaxLength = 255
            Me.columnTargetMath_Flasher_Active_Off_Time_1.MaxLength = 255
            Me.columnTargetMath_Flasher_Active_Off_Time_2.MaxLength = 255
            Me.columnTargetMath_Flasher_Active_Off_Time_3.MaxLength = 255
            Me.columnP_Current_Base_mA.MaxLength = 255
            Me.columnP_Current_Active_mA.MaxLength = 255
            Me.columnP_Current_Sleep_mA.MaxLength = 255
            Me.columnPowerSave.MaxLength = 255
            Me.columnEmbeddedFirmware.MaxLength = 255
            Me.columnMaxDefsPerConfiguration.MaxLength = 255
            Me.columnMaxConfigurations.MaxLength = 255
            Me.columnMaxUserPrograms.MaxLength = 255
            Me.columnMaxCommandsPerUserProgram.MaxLength = 255
            Me.columnMaxUserProgramLoops.MaxLength = 255
            Me.columnFactoryFirmware.MaxLength = 255
        End Sub
        
    End Class
    
End Class
