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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtTargetDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtTargetRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRotationSpeed = MyBase.Columns("RotationSpeed")
            Me.columnRotationProgressive = MyBase.Columns("RotationProgressive")
            Me.columnPreRotationIdle = MyBase.Columns("PreRotationIdle")
            Me.columnPreRotationRelativeToMovement = MyBase.Columns("PreRotationRelativeToMovement")
            Me.columnPreRotationProgressive = MyBase.Columns("PreRotationProgressive")
            Me.columnEllapsedTimeRotation = MyBase.Columns("EllapsedTimeRotation")
            Me.columnPreRotationSpeed = MyBase.Columns("PreRotationSpeed")
            Me.columnLightIntensity = MyBase.Columns("LightIntensity")
            Me.columnPropulsionSpeed = MyBase.Columns("PropulsionSpeed")
            Me.columnPropulsionProgressive = MyBase.Columns("PropulsionProgressive")
            Me.columnEllapsedTimePropulsion = MyBase.Columns("EllapsedTimePropulsion")
            Me.columnReproductive = MyBase.Columns("Reproductive")
            Me.columnCommand = MyBase.Columns("Command")
            Me.columnOCommand = MyBase.Columns("OCommand")
            Me.columnAxisX = MyBase.Columns("AxisX")
            Me.columnAxisY = MyBase.Columns("AxisY")
            Me.columnTimeCode = MyBase.Columns("TimeCode")
            Me.columnPreRotationAngularPosition = MyBase.Columns("PreRotationAngularPosition")
            Me.columnPreRotationRemaining = MyBase.Columns("PreRotationRemaining")
            Me.columnPreRotationChemotaxis = MyBase.Columns("PreRotationChemotaxis")
            Me.columnPropulsionChemotaxis = MyBase.Columns("PropulsionChemotaxis")
            Me.columnObjectMovement = MyBase.Columns("ObjectMovement")
            Me.columnObjectRotation = MyBase.Columns("ObjectRotation")
            Me.columnPreRotationAngular = MyBase.Columns("PreRotationAngular")
            Me.columnPreRotationAngularDelta = MyBase.Columns("PreRotationAngularDelta")
            Me.columnPreRotationType = MyBase.Columns("PreRotationType")
            Me.columnRotationChemotaxis = MyBase.Columns("RotationChemotaxis")
            Me.columnID = MyBase.Columns("ID")
            Me.columnRotationAngularPosition = MyBase.Columns("RotationAngularPosition")
            Me.columnCWCCW = MyBase.Columns("CWCCW")
            Me.columnRotationAngularInstantaneous = MyBase.Columns("RotationAngularInstantaneous")
            Me.columnRotationAngularDelta = MyBase.Columns("RotationAngularDelta")
            Me.columnRotationRemaining = MyBase.Columns("RotationRemaining")
            Me.columnRotationAngular = MyBase.Columns("RotationAngular")
            Me.columnPropulsionAngularPosition = MyBase.Columns("PropulsionAngularPosition")
            Me.columnPropulsionAngular = MyBase.Columns("PropulsionAngular")
            Me.columnPropulsionAngularDelta = MyBase.Columns("PropulsionAngularDelta")
            Me.columnPropulsionAngularInstantaneous = MyBase.Columns("PropulsionAngularInstantaneous")
            Me.columnPropulsionType = MyBase.Columns("PropulsionType")
            Me.columnPropulsionRemaining = MyBase.Columns("PropulsionRemaining")
            Me.columnPropulsionDirection = MyBase.Columns("PropulsionDirection")
            Me.columnPositionX = MyBase.Columns("PositionX")
            Me.columnPositionY = MyBase.Columns("PositionY")
            Me.columnTheta = MyBase.Columns("Theta")
            Me.columnCurrentEgg = MyBase.Columns("CurrentEgg")
            Me.columnCurrentPotential = MyBase.Columns("CurrentPotential")
            Me.columnCurrentHaltonFrameSeconds = MyBase.Columns("CurrentHaltonFrameSeconds")
            Me.columnHaltonCycleMilliseconds = MyBase.Columns("HaltonCycleMilliseconds")
            Me.columnCurrentRemaining = MyBase.Columns("CurrentRemaining")
            Me.columnTargetType = MyBase.Columns("TargetType")
            Me.columnPPM = MyBase.Columns("PPM")
            Me.columnHaltonCenterX = MyBase.Columns("HaltonCenterX")
            Me.columnHaltonCenterY = MyBase.Columns("HaltonCenterY")
        End Sub
        
    End Class
    
End Class
