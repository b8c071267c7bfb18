Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What every test shares: the program keeps its state in the module AngleConverter and in the
''' main window, once per process, so the tests run one at a time against one data folder.
''' </summary>
Friend Module TestSupport

    Private _dataFolder As String
    Private _closer As Timer

    ''' <summary>
    ''' The program's data folder (LocalApplicationData, under Mono $XDG_DATA_HOME). .ci/run points
    ''' XDG_DATA_HOME at a new temporary folder; when it is not set, a temporary folder is set here,
    ''' which only works while the module AngleConverter has not started yet.
    ''' </summary>
    Friend Function DataFolder() As String
        If _dataFolder Is Nothing Then
            If Environment.GetEnvironmentVariable("XDG_DATA_HOME") Is Nothing Then
                Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(Path.GetTempPath(), "fentenix-tests-" & Process.GetCurrentProcess().Id))
            End If
            _dataFolder = ProgramDataFolder()
            Directory.CreateDirectory(_dataFolder)
        End If
        Return _dataFolder
    End Function

    ''' <summary>Kept apart from DataFolder, so that the module starts only after the variable is set.</summary>
    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Function ProgramDataFolder() As String
        Return Astronomy.AngleConverter.AppDataDirectory.FullName
    End Function

    ''' <summary>The main window as the program starts it: FenteNix.My.MyProject.Forms.frmMain, shown, so its Load ran.</summary>
    Friend Function MainWindow() As frmMain
        DataFolder()
        CloseDialogs()
        If Not FenteNix.My.MyProject.Forms.frmMain.Visible Then
            FenteNix.My.MyProject.Forms.frmMain.Show()
            Application.DoEvents()
        End If
        Return FenteNix.My.MyProject.Forms.frmMain
    End Function

    ''' <summary>
    ''' Closes any message box that opens while a test runs, the way a user would dismiss it, so
    ''' that a modal box waits for no one.
    ''' </summary>
    Friend Sub CloseDialogs()
        If _closer IsNot Nothing Then Return
        _closer = New Timer With {.Interval = 200}
        AddHandler _closer.Tick, Sub()
                                     For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                         If form.GetType().Name.Contains("MessageBox") Then form.BeginInvoke(New MethodInvoker(AddressOf form.Close))
                                     Next
                                 End Sub
        _closer.Start()
    End Sub

    ''' <summary>Lets the window's events and timers run for the given time.</summary>
    Friend Sub Pump(milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Adds a UDP settings row for 127.0.0.1 and returns its row number.</summary>
    Friend Function AddUdpRow(remotePort As Integer) As Integer
        Dim table As dsSettings.dtUDPsettingsDataTable = CType(Astronomy.AngleConverter.BackupPath, dsSettings.dtUDPsettingsDataTable)
        Dim row As dsSettings.dtUDPsettingsRow = CType(table.NewRow(), dsSettings.dtUDPsettingsRow)
        row.Name = StringTable.Strings2.GetString(7024) & table.Rows.Count
        row.IP = "127.0.0.1"
        row.LocalPort = "0"
        row.RemotePort = CStr(remotePort)
        row.TTL = "0"
        table.Rows.Add(row)
        Return table.Rows.Count - 1
    End Function
End Module
