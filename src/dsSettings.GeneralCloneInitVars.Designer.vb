Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSettings"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtGeneralSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtGeneralSettingsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtGeneralSettingsDataTable = CType(MyBase.Clone,dtGeneralSettingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtGeneralSettingsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnGeneralID = MyBase.Columns("GeneralID")
            Me.columnCurrentWorkPath = MyBase.Columns("CurrentWorkPath")
            Me.columnDefaultOutputPath = MyBase.Columns("DefaultOutputPath")
            Me.columnAutosaveTime = MyBase.Columns("AutosaveTime")
            Me.columnPrivateKey = MyBase.Columns("PrivateKey")
            Me.columnNoBackupFinishAutosave = MyBase.Columns("NoBackupFinishAutosave")
            Me.columnOutputRawOnly = MyBase.Columns("OutputRawOnly")
            Me.columnAutoClientUpdate = MyBase.Columns("AutoClientUpdate")
            Me.columnCPUUsage = MyBase.Columns("CPUUsage")
            Me.columnPasswords = MyBase.Columns("Passwords")
            Me.columnAutoBackup = MyBase.Columns("AutoBackup")
            Me.columnPreventHotKeys = MyBase.Columns("PreventHotKeys")
            Me.columnPreventOpenProjectWithError = MyBase.Columns("PreventOpenProjectWithError")
            Me.columnVisualEffectsProjectLoading = MyBase.Columns("VisualEffectsProjectLoading")
            Me.columnFileLogSizeKb = MyBase.Columns("FileLogSizeKb")
            Me.columnFileLogKeepFiles = MyBase.Columns("FileLogKeepFiles")
        End Sub
        
    End Class
    
End Class
