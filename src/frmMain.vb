' Seven toolbar click handlers each open one kind of instrument window as a tabbed document in
' DockSite, and they all follow the same steps. A handler collects the tab text of every document
' currently docked in DockSite and passes that list, with the kind's default name, to a modal
' frmOpenInstrument dialog. On OK it reads the chosen name from the dialog's Tag. If that name
' equals the default, it uses a name from GetNewInstrumentName instead. It then builds the
' instrument, binds it to DockSite, sets its tab text and caption, and opens it.
Option Explicit On

Imports System.IO.File
Imports FenteNix.IOPortsControl
Imports System.Data.SqlClient

Imports System.Drawing.Printing
Imports TD.SandDock
Imports FenteNix.ClassEventArgs

Imports FenteNix.DBGear
Imports FenteNix.Forms.UI


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    Private WithEvents printDocument1 As PrintDocument

#Region " Menu events "
    ''' <summary>
    ''' Opens a BaseGPS instrument, using FormResources.GGADefaultName as both the dialog's
    ''' suggested name and the value that triggers name generation.
    ''' </summary>
    Private Sub OpenGpsInstrument(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnGPS.Click

        Dim listViews As ArrayList = New ArrayList()

        ' Only controls in the document area are listed, so windows docked elsewhere do not
        ' contribute names. Each one is cast to TabbedDocument, so any document-area control of
        ' another type would throw InvalidCastException here.
        Dim ctrl As DockControl() = DockSite.GetDockControls(DockSituation.Document)
        Dim i As Integer = 0
        Dim listView As TabbedDocument

        While i < ctrl.Length
            listView = CType(ctrl(i), TabbedDocument)

            listViews.Add(listView.TabText)
            i = i + 1

        End While

        ' The dialog gets the default name together with the tab text of every open document, one
        ' entry per document in DockSite order.
        Dim GGAInstrument As frmOpenInstrument = New frmOpenInstrument(FormResources.GGADefaultName, listViews)

        ' ShowDialog blocks until the dialog closes. Tag is read only on OK, and a Cancel skips
        ' straight to Dispose.
        If GGAInstrument.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim instrumentName As String = CType(GGAInstrument.Tag, String)
            Dim tabName As String = FormResources.GGADefaultName

            Dim dataInstrument As BaseGPS = New BaseGPS()
            ' Manager is assigned before any tab text is set or Open is called, and every handler
            ' here keeps that order.
            dataInstrument.Manager = DockSite

            ' Example: if the user keeps the GGA default, the tab name comes from
            ' GetNewInstrumentName(default); if the user types another name, that text becomes the
            ' tab name unchanged.
            If instrumentName = FormResources.GGADefaultName Then

                tabName = GetNewInstrumentName(instrumentName)

            Else

                tabName = instrumentName

            End If

            dataInstrument.TabText = tabName
            ' Copying TabText into Text keeps the window caption equal to the tab label.
            dataInstrument.Text = dataInstrument.TabText
            dataInstrument.Open()

        End If
        ' A form shown with ShowDialog is hidden rather than disposed when it closes, so it is
        ' disposed explicitly on both the OK and Cancel paths.
        GGAInstrument.Dispose()
    End Sub

    ''' <summary>
    ''' Follows the same flow as OpenGpsInstrument, but uses FormResources.MTWDefaultName and
    ''' creates a BaseWeather.
    ''' </summary>
    Private Sub OpenWeatherInstrument(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnWeather.Click

        Dim mtwListView As ArrayList = New ArrayList()

        ' The tab texts are collected fresh on each click, so any document closed since the last
        ' click no longer appears in the list.
        Dim ctrl As DockControl() = DockSite.GetDockControls(DockSituation.Document)
        Dim i As Integer = 0
        Dim listView As TabbedDocument

        While i < ctrl.Length
            listView = CType(ctrl(i), TabbedDocument)

            mtwListView.Add(listView.TabText)
            i = i + 1

        End While

        Dim MTWInstrument As frmOpenInstrument = New frmOpenInstrument(FormResources.MTWDefaultName, mtwListView)

        If MTWInstrument.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim instrumentName As String = CType(MTWInstrument.Tag, String)
            Dim tabName As String = FormResources.MTWDefaultName

            Dim dataInstrument As BaseWeather = New BaseWeather()
            dataInstrument.Manager = DockSite

            ' Only an exact match with MTWDefaultName leads to a generated name; any other
            ' returned text is used as the tab name.
            If instrumentName = FormResources.MTWDefaultName Then

                tabName = GetNewInstrumentName(instrumentName)

            Else

                tabName = instrumentName

            End If

            dataInstrument.TabText = tabName
            dataInstrument.Text = dataInstrument.TabText
            dataInstrument.Open()

        End If
        MTWInstrument.Dispose()
    End Sub

    ''' <summary>
    ''' Handles btnHeading by creating a BaseHeading, with NMEAHDTDefaultName as the suggested and
    ''' trigger name.
    ''' </summary>
    Private Sub OpenHeadingInstrument(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnHeading.Click

        Dim listViews As ArrayList = New ArrayList()

        Dim ctrl As DockControl() = DockSite.GetDockControls(DockSituation.Document)
        Dim i As Integer = 0
        Dim listView As TabbedDocument

        While i < ctrl.Length
            listView = CType(ctrl(i), TabbedDocument)

            listViews.Add(listView.TabText)
            i = i + 1

        End While

        Dim NMEAHDTInstrument As frmOpenInstrument = New frmOpenInstrument(FormResources.NMEAHDTDefaultName, listViews)

        If NMEAHDTInstrument.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' The Tag is cast to String, so the dialog must leave a string there when it returns
            ' OK.
            Dim instrumentName As String = CType(NMEAHDTInstrument.Tag, String)
            Dim tabName As String = FormResources.NMEAHDTDefaultName

            Dim dataInstrument As BaseHeading = New BaseHeading()
            dataInstrument.Manager = DockSite

            ' If the user keeps the HDT default, GetNewInstrumentName supplies the tab name; any
            ' other text is used as given.
            If instrumentName = FormResources.NMEAHDTDefaultName Then

                tabName = GetNewInstrumentName(instrumentName)

            Else

                tabName = instrumentName

            End If

            dataInstrument.TabText = tabName
            dataInstrument.Text = dataInstrument.TabText
            dataInstrument.Open()

        End If
        NMEAHDTInstrument.Dispose()
    End Sub

    ''' <summary>
    ''' Handles btnRadar by creating a BaseRadar, with NMEAMWVDefaultName as its suggested and
    ''' trigger name.
    ''' </summary>
    Private Sub OpenRadarInstrument(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnRadar.Click

        Dim listViews As ArrayList = New ArrayList()

        Dim ctrl As DockControl() = DockSite.GetDockControls(DockSituation.Document)
        Dim i As Integer = 0
        Dim listView As TabbedDocument

        While i < ctrl.Length
            listView = CType(ctrl(i), TabbedDocument)

            listViews.Add(listView.TabText)
            i = i + 1

        End While

        Dim NMEAMWVInstrument As frmOpenInstrument = New frmOpenInstrument(FormResources.NMEAMWVDefaultName, listViews)

        If NMEAMWVInstrument.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim instrumentName As String = CType(NMEAMWVInstrument.Tag, String)
            Dim tabName As String = FormResources.NMEAMWVDefaultName

            Dim dataInstrument As BaseRadar = New BaseRadar()
            ' The instrument is bound to this form's DockSite, the same site whose document tabs
            ' were listed above.
            dataInstrument.Manager = DockSite

            If instrumentName = FormResources.NMEAMWVDefaultName Then

                tabName = GetNewInstrumentName(instrumentName)

            Else

                tabName = instrumentName

            End If

            ' TabText is set before Open, so the tab already carries its final name when it is
            ' opened.
            dataInstrument.TabText = tabName
            dataInstrument.Text = dataInstrument.TabText
            dataInstrument.Open()

        End If
        NMEAMWVInstrument.Dispose()
    End Sub

    ''' <summary>
    ''' Handles btnSounder by creating a BaseSounder, with NMEADPTDefaultName as its suggested and
    ''' trigger name.
    ''' </summary>
    Private Sub OpenSounderInstrument(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnSounder.Click

        Dim listViews As ArrayList = New ArrayList()

        Dim ctrl As DockControl() = DockSite.GetDockControls(DockSituation.Document)
        Dim i As Integer = 0
        Dim listView As TabbedDocument

        While i < ctrl.Length
            listView = CType(ctrl(i), TabbedDocument)

            listViews.Add(listView.TabText)
            i = i + 1

        End While

        Dim NMEADPTInstrument As frmOpenInstrument = New frmOpenInstrument(FormResources.NMEADPTDefaultName, listViews)

        If NMEADPTInstrument.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim instrumentName As String = CType(NMEADPTInstrument.Tag, String)
            Dim tabName As String = FormResources.NMEADPTDefaultName

            Dim dataInstrument As BaseSounder = New BaseSounder()
            dataInstrument.Manager = DockSite

            ' Example: if the DPT default is accepted, GetNewInstrumentName(default) names the
            ' tab; any other entry is used as typed.
            If instrumentName = FormResources.NMEADPTDefaultName Then

                tabName = GetNewInstrumentName(instrumentName)

            Else

                tabName = instrumentName

            End If

            dataInstrument.TabText = tabName
            dataInstrument.Text = dataInstrument.TabText
            dataInstrument.Open()

        End If
        NMEADPTInstrument.Dispose()
    End Sub

    ''' <summary>
    ''' Handles btnVelocity by creating a BaseVelocity, with NMEAVHWDefaultName as its suggested and
    ''' trigger name.
    ''' </summary>
    Private Sub OpenVelocityInstrument(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnVelocity.Click

        Dim listViews As ArrayList = New ArrayList()

        Dim ctrl As DockControl() = DockSite.GetDockControls(DockSituation.Document)
        Dim i As Integer = 0
        Dim listView As TabbedDocument

        While i < ctrl.Length
            listView = CType(ctrl(i), TabbedDocument)

            listViews.Add(listView.TabText)
            i = i + 1

        End While

        Dim instrument As frmOpenInstrument = New frmOpenInstrument(FormResources.NMEAVHWDefaultName, listViews)

        If instrument.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim instrumentName As String = CType(instrument.Tag, String)
            Dim tabName As String = FormResources.NMEAVHWDefaultName

            Dim dataInstrument As BaseVelocity = New BaseVelocity()
            dataInstrument.Manager = DockSite

            ' Only an exact match with the VHW default name goes through GetNewInstrumentName.
            If instrumentName = FormResources.NMEAVHWDefaultName Then

                tabName = GetNewInstrumentName(instrumentName)

            Else

                tabName = instrumentName

            End If

            dataInstrument.TabText = tabName
            dataInstrument.Text = dataInstrument.TabText
            dataInstrument.Open()

        End If
        ' The dialog is disposed whether or not an instrument was opened.
        instrument.Dispose()
    End Sub

    ''' <summary>
    ''' Handles btnTransducer by creating a BaseTransducer, with NMEADBTDefaultName as its suggested
    ''' and trigger name.
    ''' </summary>
    Private Sub OpenTransducerInstrument(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnTransducer.Click

        Dim listViews As ArrayList = New ArrayList()

        Dim ctrl As DockControl() = DockSite.GetDockControls(DockSituation.Document)
        Dim i As Integer = 0
        Dim listView As TabbedDocument

        While i < ctrl.Length
            listView = CType(ctrl(i), TabbedDocument)

            listViews.Add(listView.TabText)
            i = i + 1

        End While

        Dim NMEADBTInstrument As frmOpenInstrument = New frmOpenInstrument(FormResources.NMEADBTDefaultName, listViews)

        If NMEADBTInstrument.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim instrumentName As String = CType(NMEADBTInstrument.Tag, String)
            Dim tabName As String = FormResources.NMEADBTDefaultName

            Dim dataInstrument As BaseTransducer = New BaseTransducer()
            dataInstrument.Manager = DockSite

            ' If the DBT default is kept, the tab name is generated; otherwise the user's text is
            ' used directly.
            If instrumentName = FormResources.NMEADBTDefaultName Then

                tabName = GetNewInstrumentName(instrumentName)

            Else

                tabName = instrumentName

            End If

            dataInstrument.TabText = tabName
            dataInstrument.Text = dataInstrument.TabText
            dataInstrument.Open()

        End If
        ' Disposing here ends the dialog's lifetime after its Tag has been read.
        NMEADBTInstrument.Dispose()
    End Sub

#End Region

End Class
