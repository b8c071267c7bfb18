' Defines a typed DataSet named dsInstruments that serializes under the XML root element
' dsInstruments and gets its XML schema from GetTypedDataSetSchema. It nests dtRadarDataTable, a
' table whose rows are typed as dtRadarRow. The table's InitClass builds the whole column schema:
' it creates 44 columns and keeps each in its own column field. It adds them in a fixed order,
' then sets defaults and a not-null rule on a few of them. The columns cover identity, serial-port
' settings for the scanning, heading, power-control and heading-source links, range and azimuth
' values, and logging. Rows take their shape from the Columns collection, so InitClass has to run
' before any row is created or loaded.
<Serializable(), _
 System.Xml.Serialization.XmlSchemaProvider("GetTypedDataSetSchema"), _
 System.Xml.Serialization.XmlRoot("dsInstruments"), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.Design.HelpKeyword("vs.data.DataSet"), _
 System.ComponentModel.DesignerCategory("code")> _
Partial Public Class dsInstruments
    Inherits DataSet
    
    <Serializable(), _
     System.Xml.Serialization.XmlSchemaProvider("GetTypedTableSchema")> _
    Partial Public Class dtRadarDataTable
        Inherits TypedTableBase(Of dtRadarRow)
        
        ''' <summary>
        ''' Builds the schema in two passes: first every column is created and added, then defaults,
        ''' captions and the null rule are set on columns already in the collection. The order of
        ''' the Add calls fixes each column's ordinal, so it sets the position of each value in a
        ''' row's ItemArray and the order of child elements when the table is written as XML.
        ''' Inserting or reordering a column shifts every later ordinal, which breaks any code that
        ''' reads rows by index.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is created from a name, a data type, no expression and
            ' MappingType.Element. A Nothing expression makes it an ordinary stored column rather
            ' than a computed one. Element mapping writes it as a child element of the row in XML,
            ' not as an attribute. Most settings are stored as String, even numeric-looking ones
            ' such as baud rates, so any parsing into numbers happens wherever the values are
            ' read.
            Me.columnID = New DataColumn("ID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnName = New DataColumn("Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnInstrumentTypeID = New DataColumn("InstrumentTypeID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstrumentTypeID)
            Me.columnRadarGUID = New DataColumn("RadarGUID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRadarGUID)
            Me.columnIcon = New DataColumn("Icon", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIcon)
            Me.columnPulseCompression = New DataColumn("PulseCompression", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPulseCompression)
            ' DefaultPulseCompression is a Boolean column, while PulseCompression is a String
            ' column. Values assigned to it must convert to Boolean, or the assignment throws.
            Me.columnDefaultPulseCompression = New DataColumn("DefaultPulseCompression", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultPulseCompression)
            Me.columnScanningPort = New DataColumn("ScanningPort", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScanningPort)
            Me.columnScanningBaudRate = New DataColumn("ScanningBaudRate", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScanningBaudRate)
            ' ScanningDataBits and ScanningParity are Integer columns, while ScanningStopBits, the
            ' next column, is a String. Assigned values are converted to the declared type, so a
            ' non-numeric string such as "None" put into ScanningParity makes the assignment
            ' throw.
            Me.columnScanningDataBits = New DataColumn("ScanningDataBits", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScanningDataBits)
            Me.columnScanningParity = New DataColumn("ScanningParity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScanningParity)
            Me.columnScanningStopBits = New DataColumn("ScanningStopBits", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScanningStopBits)
            Me.columnScanningHandshake = New DataColumn("ScanningHandshake", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScanningHandshake)
            Me.columnScanningFlowControl = New DataColumn("ScanningFlowControl", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScanningFlowControl)
            Me.columnHeadingPort = New DataColumn("HeadingPort", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadingPort)
            Me.columnHeadingBaudRate = New DataColumn("HeadingBaudRate", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadingBaudRate)
            Me.columnHeadingDataBits = New DataColumn("HeadingDataBits", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadingDataBits)
            Me.columnHeadingParity = New DataColumn("HeadingParity", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadingParity)
            Me.columnHeadingStopBits = New DataColumn("HeadingStopBits", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadingStopBits)
            Me.columnHeadingHandshake = New DataColumn("HeadingHandshake", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadingHandshake)
            Me.columnHeadingFlowControl = New DataColumn("HeadingFlowControl", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadingFlowControl)
            ' The PowerControl columns mix Boolean and String types as declared here. Code that
            ' copies values between the scanning, heading and power-control groups can't assume
            ' that same-named settings share a type.
            Me.columnPowerControlPort = New DataColumn("PowerControlPort", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPowerControlPort)
            Me.columnPowerControlBaudRate = New DataColumn("PowerControlBaudRate", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPowerControlBaudRate)
            Me.columnPowerControlDataBits = New DataColumn("PowerControlDataBits", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPowerControlDataBits)
            Me.columnPowerControlParity = New DataColumn("PowerControlParity", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPowerControlParity)
            Me.columnPowerControlStopBits = New DataColumn("PowerControlStopBits", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPowerControlStopBits)
            Me.columnPowerControlHandshake = New DataColumn("PowerControlHandshake", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPowerControlHandshake)
            Me.columnPowerControlFlowControl = New DataColumn("PowerControlFlowControl", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPowerControlFlowControl)
            Me.columnHeadingSourcePort = New DataColumn("HeadingSourcePort", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadingSourcePort)
            Me.columnHeadingSourceBaudRate = New DataColumn("HeadingSourceBaudRate", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadingSourceBaudRate)
            Me.columnHeadingSourceDataBits = New DataColumn("HeadingSourceDataBits", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadingSourceDataBits)
            Me.columnHeadingSourceParity = New DataColumn("HeadingSourceParity", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadingSourceParity)
            Me.columnHeadingSourceStopBits = New DataColumn("HeadingSourceStopBits", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadingSourceStopBits)
            Me.columnHeadingSourceHandshake = New DataColumn("HeadingSourceHandshake", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadingSourceHandshake)
            Me.columnHeadingSourceFlowControl = New DataColumn("HeadingSourceFlowControl", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadingSourceFlowControl)
            Me.columnMaxUnambiguousRange = New DataColumn("MaxUnambiguousRange", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxUnambiguousRange)
            Me.columnAzimuthOffset = New DataColumn("AzimuthOffset", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAzimuthOffset)
            Me.columnLogFolder = New DataColumn("LogFolder", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogFolder)
            Me.columnLogMode = New DataColumn("LogMode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogMode)
            Me.columnLogMissingTargets = New DataColumn("LogMissingTargets", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogMissingTargets)
            ' Column41 through Column44 have no descriptive names, and only Column44 carries extra
            ' rules. They are still part of the schema, so they appear in XML output and in every
            ' row's ItemArray.
            Me.columnColumn41 = New DataColumn("Column41", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn41)
            Me.columnColumn42 = New DataColumn("Column42", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn42)
            Me.columnColumn43 = New DataColumn("Column43", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn43)
            Me.columnColumn44 = New DataColumn("Column44", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn44)
            ' DefaultValue applies only to rows created after it is set, which is why it follows
            ' the Add calls. For example, a row from NewRow starts with InstrumentTypeID equal to
            ' "" while Name, which has no default, holds DBNull.Value until assigned.
            Me.columnInstrumentTypeID.DefaultValue = CType("", Object)
            Me.columnScanningPort.DefaultValue = CType("", Object)
            Me.columnScanningBaudRate.DefaultValue = CType("", Object)
            Me.columnScanningStopBits.DefaultValue = CType("", Object)
            Me.columnScanningHandshake.DefaultValue = CType("", Object)
            Me.columnHeadingParity.Caption = "HeadingBaudRate"
            Me.columnHeadingStopBits.Caption = "HeadingDataBits"
            Me.columnHeadingHandshake.Caption = "HeadingBaudRate"
            Me.columnHeadingFlowControl.Caption = "HeadingBaudRate"
            Me.columnPowerControlPort.Caption = ""
            ' The default must match the column's type. PowerControlDataBits is Boolean, so it
            ' gets False, and PowerControlParity is String, so it gets "". A mismatched default
            ' such as "" on a Boolean column would throw when set.
            Me.columnPowerControlDataBits.DefaultValue = CType(False, Object)
            Me.columnPowerControlParity.DefaultValue = CType("", Object)
            ' Column44 is the only column that rejects DBNull. Its default of "" lets a new row be
            ' added without setting it, but explicitly assigning DBNull.Value to it, or loading
            ' data where it is missing with no default applied, raises an error.
            Me.columnColumn44.AllowDBNull = False
            Me.columnColumn44.DefaultValue = CType("", Object)
        End Sub
        
    End Class
    
End Class
