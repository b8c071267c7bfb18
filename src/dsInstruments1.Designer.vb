<Global.System.Serializable(),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments")>  _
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
        Friend Sub InitializeColumns2()
            Me.columnType = MyBase.Columns("Type")
            Me.columnMotorized = MyBase.Columns("Motorized")
            Me.columnActionDescription = MyBase.Columns("ActionDescription")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnSourceMaterial = MyBase.Columns("SourceMaterial")
            Me.columnVendor = MyBase.Columns("Vendor")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnCouplerSurface = MyBase.Columns("CouplerSurface")
            Me.columnMotorType = MyBase.Columns("MotorType")
            Me.columnAngleR = MyBase.Columns("AngleR")
            Me.columnAngleX = MyBase.Columns("AngleX")
            Me.columnAngleZ = MyBase.Columns("AngleZ")
            Me.columnAngleY = MyBase.Columns("AngleY")
            Me.columnName = MyBase.Columns("Name")
            Me.columnFieldPlane = MyBase.Columns("FieldPlane")
            Me.columnRF_Electrode = MyBase.Columns("RF_Electrode")
            Me.columnAngleP = MyBase.Columns("AngleP")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDepth = MyBase.Columns("Depth")
            Me.columnRotationCenter = MyBase.Columns("RotationCenter")
            Me.columnGalvanometerType = MyBase.Columns("GalvanometerType")
            Me.columnCouplerType = MyBase.Columns("CouplerType")
            Me.columnAMSensor = MyBase.Columns("AMSensor")
            Me.columnOffsetY = MyBase.Columns("OffsetY")
            Me.columnModel = MyBase.Columns("Model")
            Me.columnParms = MyBase.Columns("Parms")
            Me.columnOffsetZ = MyBase.Columns("OffsetZ")
            Me.columnOffsetX = MyBase.Columns("OffsetX")
            Me.columnNoFluence = MyBase.Columns("NoFluence")
            Me.columnSpeedMaxV = MyBase.Columns("SpeedMaxV")
            Me.columnLoop1 = MyBase.Columns("Loop1")
            Me.columnLoop2 = MyBase.Columns("Loop2")
            Me.columnLoop3 = MyBase.Columns("Loop3")
            Me.columnLoop4 = MyBase.Columns("Loop4")
            Me.columnLoop5 = MyBase.Columns("Loop5")
            Me.columnLoop6 = MyBase.Columns("Loop6")
            Me.columnLoop7 = MyBase.Columns("Loop7")
            Me.columnLoop8 = MyBase.Columns("Loop8")
            Me.columnLoop9 = MyBase.Columns("Loop9")
            Me.columnLoop10 = MyBase.Columns("Loop10")
            Me.columnDeprecated = MyBase.Columns("Deprecated")
            Me.columnDefaultParameters = MyBase.Columns("DefaultParameters")
            Me.columnScript = MyBase.Columns("Script")
            Me.columnConnection = MyBase.Columns("Connection")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnSVGImage = MyBase.Columns("SVGImage")
            Me.columnActions = MyBase.Columns("Actions")
            Me.columnFunctions = MyBase.Columns("Functions")
        End Sub
        
    End Class
    
End Class
