Option Strict Off
Option Explicit On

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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtTargetDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtTargetRow)
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitClass()
            Me.columnID = MyBase.Columns("ID")
            Me.columnSensors = MyBase.Columns("Sensors")
            Me.columnShowSensor = MyBase.Columns("ShowSensor")
            Me.columnElementName = MyBase.Columns("ElementName")
            Me.columnRigType = MyBase.Columns("RigType")
            Me.columnModelName = MyBase.Columns("ModelName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnSoftwareVersion = MyBase.Columns("SoftwareVersion")
            Me.columnModel = MyBase.Columns("Model")
            Me.columnIT = MyBase.Columns("IT")
            Me.columnInterface = MyBase.Columns("Interface")
            Me.columnFPN = MyBase.Columns("FPN")
            Me.columnFPD = MyBase.Columns("FPD")
            Me.columnFPSimple = MyBase.Columns("FPSimple")
            Me.columnSN = MyBase.Columns("SN")
            Me.columnGroupSN = MyBase.Columns("GroupSN")
            Me.columnExtSN = MyBase.Columns("ExtSN")
            Me.columnGroupExtSN = MyBase.Columns("GroupExtSN")
            Me.columnType = MyBase.Columns("Type")
            Me.columnPath = MyBase.Columns("Path")
            Me.columnCommand = MyBase.Columns("Command")
            Me.columnLOOP = MyBase.Columns("LOOP")
            Me.columnLastChangeOfStatus = MyBase.Columns("LastChangeOfStatus")
            Me.columnTemp = MyBase.Columns("Temp")
            Me.columnFreq = MyBase.Columns("Freq")
            Me.columnRFLevel = MyBase.Columns("RFLevel")
            Me.columnSGRFLevel = MyBase.Columns("SGRFLevel")
            Me.columnLevelSemiAuto = MyBase.Columns("LevelSemiAuto")
            Me.columnUserLimit = MyBase.Columns("UserLimit")
            Me.columnSAInputGain = MyBase.Columns("SAInputGain")
            Me.columnSAAttenuation = MyBase.Columns("SAAttenuation")
            Me.columnRBW = MyBase.Columns("RBW")
            Me.columnAutoLevel = MyBase.Columns("AutoLevel")
            Me.columnUserLimitSAInputGain = MyBase.Columns("UserLimitSAInputGain")
            Me.columnUserLimitSAAttenuation = MyBase.Columns("UserLimitSAAttenuation")
            Me.columnModuleAttenuation = MyBase.Columns("ModuleAttenuation")
            Me.columnSGLevel = MyBase.Columns("SGLevel")
            Me.columnTemp1 = MyBase.Columns("Temp1")
            Me.columnTemp2 = MyBase.Columns("Temp2")
            Me.columnTempExt = MyBase.Columns("TempExt")
            Me.columnPower = MyBase.Columns("Power")
            Me.columnAutomation = MyBase.Columns("Automation")
        End Sub
        
    End Class
    
End Class
