<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSettings"),  _
 Global.System.ComponentModel.ToolboxItem(True)>  _
Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtGeneralSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtGeneralSettingsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnTMSPath = New Global.System.Data.DataColumn("TMSPath", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMSPath)
            Me.columnActiveStyleUID = New Global.System.Data.DataColumn("ActiveStyleUID", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveStyleUID)
            Me.columnActiveLanguageID = New Global.System.Data.DataColumn("ActiveLanguageID", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveLanguageID)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnCompanyWebSite = New Global.System.Data.DataColumn("CompanyWebSite", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyWebSite)
            Me.columnRunAtStartup = New Global.System.Data.DataColumn("RunAtStartup", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunAtStartup)
            Me.columnShowNoticeOnClose = New Global.System.Data.DataColumn("ShowNoticeOnClose", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowNoticeOnClose)
            Me.columnRepoBasePath = New Global.System.Data.DataColumn("RepoBasePath", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepoBasePath)
            Me.columnRepoNormalizePath = New Global.System.Data.DataColumn("RepoNormalizePath", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepoNormalizePath)
            Me.columnRepoItemPrefix = New Global.System.Data.DataColumn("RepoItemPrefix", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepoItemPrefix)
            Me.columnRepoItemDescriptionPrefix = New Global.System.Data.DataColumn("RepoItemDescriptionPrefix", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepoItemDescriptionPrefix)
            Me.columnActiveIconsize = New Global.System.Data.DataColumn("ActiveIconsize", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveIconsize)
            Me.columnShowRoutesAsStrings = New Global.System.Data.DataColumn("ShowRoutesAsStrings", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowRoutesAsStrings)
            Me.columnProjectDefaultExtension = New Global.System.Data.DataColumn("ProjectDefaultExtension", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectDefaultExtension)
            Me.columnProjectDefaultName = New Global.System.Data.DataColumn("ProjectDefaultName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectDefaultName)
            Me.columnProjectDefaultFolder = New Global.System.Data.DataColumn("ProjectDefaultFolder", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectDefaultFolder)
            Me.columnProjectType = New Global.System.Data.DataColumn("ProjectType", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectType)
            Me.columnExportPath = New Global.System.Data.DataColumn("ExportPath", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExportPath)
            Me.columnImportPath = New Global.System.Data.DataColumn("ImportPath", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportPath)
            Me.columnIsFirstTime = New Global.System.Data.DataColumn("IsFirstTime", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFirstTime)
            Me.columnUseWordWrap = New Global.System.Data.DataColumn("UseWordWrap", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseWordWrap)
            Me.columnValidateChanges = New Global.System.Data.DataColumn("ValidateChanges", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidateChanges)
            Me.columnDeleteEmptyFolders = New Global.System.Data.DataColumn("DeleteEmptyFolders", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteEmptyFolders)
            Me.columnTakeNewStatus = New Global.System.Data.DataColumn("TakeNewStatus", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakeNewStatus)
            Me.columnActiveDroodleSymbols = New Global.System.Data.DataColumn("ActiveDroodleSymbols", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveDroodleSymbols)
            Me.columnActiveNodeSize = New Global.System.Data.DataColumn("ActiveNodeSize", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveNodeSize)
            Me.columnRestoreProjectToDefault = New Global.System.Data.DataColumn("RestoreProjectToDefault", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRestoreProjectToDefault)
            Me.columnNewProjectLoader = New Global.System.Data.DataColumn("NewProjectLoader", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewProjectLoader)
            Me.columnPrimaryLanguage = New Global.System.Data.DataColumn("PrimaryLanguage", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimaryLanguage)
            Me.columnBaseFolder = New Global.System.Data.DataColumn("BaseFolder", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseFolder)
            Me.columnPermanent = New Global.System.Data.DataColumn("Permanent", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermanent)
            Me.columnActiveUsageType = New Global.System.Data.DataColumn("ActiveUsageType", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveUsageType)
            Me.columnPrecision = New Global.System.Data.DataColumn("Precision", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecision)
        End Sub
        
    End Class
    
End Class
