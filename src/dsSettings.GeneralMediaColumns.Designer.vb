'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSettings"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtGeneralSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtGeneralSettingsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("MPEmbedId")
            Me.columnCenterID = MyBase.Columns("CenterID")
            Me.columnMPVolume = MyBase.Columns("MPVolume")
            Me.columnMPPosition = MyBase.Columns("MPPosition")
            Me.columnCenterX = MyBase.Columns("CenterX")
            Me.columnCenterY = MyBase.Columns("CenterY")
            Me.columnZoom = MyBase.Columns("Zoom")
            Me.columnMode = MyBase.Columns("Mode")
            Me.columnCurrentMPFile = MyBase.Columns("CurrentMPFile")
            Me.columnCurrentMPFileID = MyBase.Columns("CurrentMPFileID")
            Me.columnCurrentMPDirectory = MyBase.Columns("CurrentMPDirectory")
            Me.columnFeatureVector = MyBase.Columns("FeatureVector")
            Me.columnTransferDirectory = MyBase.Columns("TransferDirectory")
            Me.columnSQLConnectionString = MyBase.Columns("SQLConnectionString")
            Me.columnType = MyBase.Columns("ConnectionType")
            Me.columnImportOptionsDir = MyBase.Columns("ImportOptionsDir")
            Me.columnImportSourceDir = MyBase.Columns("ImportSourceDir")
            Me.columnImportToDir = MyBase.Columns("ImportToDir")
            Me.columnImportToDB = MyBase.Columns("ImportToDB")
            Me.columnImportRecursive = MyBase.Columns("ImportRecursive")
            Me.columnImportIncludeFEV = MyBase.Columns("ImportIncludeFEV")
            Me.columnImportCalculateRating = MyBase.Columns("ImportCalculateRating")
            Me.columnImportCalculateLibrary = MyBase.Columns("ImportCalculateLibrary")
            Me.columnPlaylistVisible = MyBase.Columns("PlaylistVisible")
            Me.columnLibraryVisible = MyBase.Columns("LibraryVisible")
            Me.columnPaletteType = MyBase.Columns("PaletteType")
            Me.columnScreenSaverVisualEffect = MyBase.Columns("ScreenSaverVisualEffect")
            Me.columnScreenSaverVisualMode = MyBase.Columns("ScreenSaverVisualMode")
            Me.columnScreenSaverEnabled = MyBase.Columns("ScreenSaverEnabled")
            Me.columnIdlingTime = MyBase.Columns("IdlingTime")
            Me.columnAudioDevice = MyBase.Columns("AudioDevice")
            Me.columnProposeConvert = MyBase.Columns("ProposeConvert")
            Me.columnShowInMediaPlayer = MyBase.Columns("ShowInMediaPlayer")
            Me.columnWorkaroundVistaTask = MyBase.Columns("WorkaroundVistaTask")
            Me.columnWorkaroundSampleRateCorrection = MyBase.Columns("WorkaroundSampleRateCorrection")
            Me.columnWorkaroundSoundBleed = MyBase.Columns("WorkaroundSoundBleed")
            Me.columnWorkaroundSampleConvert = MyBase.Columns("WorkaroundSampleConvert")
            Me.columnPreviewMode = MyBase.Columns("PreviewMode")
            Me.columnPreviewLength = MyBase.Columns("PreviewLength")
            Me.columnScreenSaverRandomMode = MyBase.Columns("ScreenSaverRandomMode")
            Me.columnAudioBufferLoad = MyBase.Columns("AudioBufferLoad")
            Me.columnLibraryShowUser1 = MyBase.Columns("LibraryShowUser1")
            Me.columnLibraryShowUser2 = MyBase.Columns("LibraryShowUser2")
            Me.columnLibraryShowPlays = MyBase.Columns("LibraryShowPlays")
            Me.columnLibraryShowLast = MyBase.Columns("LibraryShowLast")
            Me.columnLibraryShowRunTime = MyBase.Columns("LibraryShowRunTime")
            Me.columnLibraryShowGenre = MyBase.Columns("LibraryShowGenre")
            Me.columnLibraryShowBitrate = MyBase.Columns("LibraryShowBitrate")
            Me.columnLibraryShowFileSize = MyBase.Columns("LibraryShowFileSize")
            Me.columnLibraryShowAdded = MyBase.Columns("LibraryShowAdded")
            Me.columnGetMBInfo = MyBase.Columns("GetMBInfo")
            Me.columnLibraryShowPath = MyBase.Columns("LibraryShowPath")
            Me.columnTypeSearchCriteria = MyBase.Columns("TypeSearchCriteria")
            Me.columnDatabaseBrowseMode = MyBase.Columns("DatabaseBrowseMode")
            Me.columnLockLayout = MyBase.Columns("LockLayout")
            Me.columnMiniPlayerMode = MyBase.Columns("MiniPlayerMode")
            Me.columnMessageActionCenter = MyBase.Columns("MessageActionCenter")
            Me.columnMessageUserInterface = MyBase.Columns("MessageUserInterface")
            Me.columnMessageCoreEngine = MyBase.Columns("MessageCoreEngine")
            Me.columnMessageDebug = MyBase.Columns("MessageDebug")
            Me.columnDirectSound = MyBase.Columns("DirectSound")
            Me.columnOverlayWhilePlaying = MyBase.Columns("OverlayWhilePlaying")
            Me.columnOverlayEnabled = MyBase.Columns("OverlayEnabled")
        End Sub
        
    End Class
    
End Class
