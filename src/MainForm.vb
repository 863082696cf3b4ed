' Runs the main window: after a license check it embeds four pages (setup, victim, interferers,
' import statistics) in one panel and keeps two DataSets, DSworking and DSclean, aligned with
' them. Page buttons set SelectedPage and call RefreshView, which writes pending page edits into
' the DataSets through UItoDSModule, as the two update flags direct, before showing the next page.
' Tool windows open through string actions in ActionHome and SystemPanelInteraction, and each
' lives in one field until CloseWindow clears it. Setups load and save as files whose last path is
' kept in LastSetup.txt. A simulation runs in SimulationCls while this form hides, returning
' through InteractionSimulation.
Imports System.ComponentModel
Imports System.IO
Imports DXApplication5.QLM
Imports QlmLicenseLib
Imports System.Globalization
''' <summary>
''' Me is handed to InitSimulation, StoreSetup, LoadSetup and InitAntennaChart, so the public fields
''' below are reachable from those callees; changing their names or types affects code outside this
''' class.
''' </summary>
Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Created in the constructor and handed to the activation dialog, so the dialog and the two
    ''' startup validations in VerifyLicense work on the same validator instance.
    ''' </summary>
    Protected license As LicenseValidator
    ''' <summary>
    ''' Filled from the BIOS UUID in the constructor. If that read throws, the exception is
    ''' swallowed and the field stays Nothing, which is then passed unchanged to validation and to
    ''' the activation dialog.
    ''' </summary>
    Private computerID As String
    ''' <summary>
    ''' Unlike the victim and interferer forms, this instance is never replaced, so its ActionHome
    ''' event and its LinkSetupMgmObj handler are hooked only once, in InitializeMainForm.
    ''' </summary>
    Public HomeFormObject As SetupForm = New SetupForm            'originally defined as SETUP form               (SELECTED = 0)
    ''' <summary>
    ''' RestoreNewFile disposes this form and the interferer form and creates new ones, then re-adds
    ''' only the UserInteraction handlers. Any other handler attached to these forms must be
    ''' re-added there as well.
    ''' </summary>
    Public VictimFormObject As VictimForm = New VictimForm         'originally defined as VICTIM Setup form       (SELECTED = 1)
    Public InterfererFormObject As InterfererForm = New InterfererForm   'originally defined as INTERFERERS Setup form  (SELECTED = 2)
    ''' <summary>
    ''' A new instance is created on every STARTSIMULATION. InteractionSimulation disposes it on
    ''' STOP or END but does not set the field to Nothing.
    ''' </summary>
    Public SimulationObj As SimulationCls
    ''' <summary>
    ''' Exists only between the COMPLETE and END actions of InteractionSimulation. END erases it,
    ''' disposes it and sets it back to Nothing.
    ''' </summary>
    Public SimulationSummaryObj As SummaryDisplay
    Private InitVictimPage As Boolean = False
    ''' <summary>
    ''' Page index read by RefreshView: 0 setup, 1 victim, 2 interferers, 3 import statistics.
    ''' Buttons_Click changes it before RefreshView runs.
    ''' </summary>
    Private SelectedPage As Integer
    ''' <summary>
    ''' This window raises no CloseEvent that is hooked here, so ActionHome uses IsDisposed rather
    ''' than Nothing to tell that it has been closed.
    ''' </summary>
    Public AntennaPatternMgM As AllAntennaPatternsShow       'initialize the Antenna pattern manager
    ''' <summary>
    ''' While this preview is open, RefreshView calls InitAntennaChart(Me) again each time the setup
    ''' page is shown, so the chart follows the current victim settings.
    ''' </summary>
    Public AntennaPatternPreviewObj As AntennaPatternPre      'defined for specific antenna
    Public GSOUtilitiesObj As GSOUtilities
    Public ExternalConversionObj As ExternalConversionForm
    Public DataStorageObj As DataStorageForm
    ''' <summary>
    ''' One earth-station database window shared by the ESDB action and by every *ESDB request from
    ''' the panels, so only one such window exists at a time. Closing it refreshes the database in
    ''' all six earth-station panels.
    ''' </summary>
    Private ESDataBaseMgm As DataBaseEarthStationForm
    ''' <summary>
    ''' Satellite counterpart of ESDataBaseMgm: it is shared the same way, and closing it refreshes
    ''' all six satellite panels.
    ''' </summary>
    Private SCDataBaseMgm As DataBaseSatelliteForm
    Private EarthArea As SurfaceAreaForm
    ''' <summary>
    ''' Created the first time the import-statistics button is clicked and then reused for every
    ''' later visit to page 3.
    ''' </summary>
    Private ImportStats As ImportStatisticsDisplay

    ''' <summary>
    ''' InitializeMainForm fills this list with exactly three arrays of five Booleans, so the valid
    ''' positions are (0..2)(0..4). CloseWindow, CheckMemoryUsage and RestoreNewFile index those
    ''' fixed positions directly.
    ''' </summary>
    Public StoreLinkPars As List(Of Boolean()) = New List(Of Boolean())
    'array of two lists containing bool values            (0:  SelectedLink    1:  ES_RR  2: ES_RX  3: ES_TX )
    '                                                                         (4:  SAT_RX  5:  SAT_TX )
    'the length is defined upon starting  the Simulation   =  N Interf + 1  (N interf = 0 -> 1 )
    Public DataStorageTxt As Boolean = False
    ''' <summary>
    ''' This flag and the three below mirror the DataStorageForm controls. ActionHome copies them
    ''' into the window when it opens, and CloseWindow reads them back when it closes.
    ''' </summary>
    Public ITGainHistogramFlag As Boolean = False
    Public VictimElevationFlag As Boolean = False
    ''' <summary>
    ''' The two resolutions are shown as text in the data storage window and parsed back with
    ''' TextBoxToDouble on close; both start at 1.0.
    ''' </summary>
    Public ITGainHistogramResolution As Double = 1.0
    Public VictimElevationResolution As Double = 1.0
    Public PFDvsElevationFlag As Boolean = False

    ''' <summary>
    ''' Dirty markers. RefreshView sets each one when its page is shown, and later writes that page
    ''' into the DataSets and clears the marker when another page is shown.
    ''' </summary>
    Public VictimToUpdate As Boolean = False
    Public InterfererToUpdate As Boolean = False

    'EXTERNAL .SET FILES MANAGEMENT
    Public DSclean As DataSet
    ''' <summary>
    ''' Both DataSets are built by initDS. STARTSIMULATION writes GeneralInfo into both, checks
    ''' DSclean against the setup file, and hands only DSclean to the simulation.
    ''' </summary>
    Public DSworking As DataSet
    ''' <summary>
    ''' An empty value means there is no current setup file. In that case STARTSIMULATION goes
    ''' straight to SaveSetupDialog, and GetLastSetupFile falls back to RestoreNewFile.
    ''' </summary>
    Public SetupFilePath As String


    ''' <summary>
    ''' Created once with the form and reused; its ActionClose event is hooked in InitializeMainForm
    ''' so that CloseMultiRun can bring this window back.
    ''' </summary>
    Private MultiRunMgmObj As MultiRunManagerForm = New MultiRunManagerForm

    ''' <summary>
    ''' The shared constructor runs once, before the first MainForm is built, so the skins are
    ''' registered before InitializeComponent applies any skin to the form.
    ''' </summary>
    Shared Sub New()
        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.Skins.SkinManager.EnableFormSkins()
    End Sub

    ''' <summary>
    ''' Only builds the form and collects the hardware identifier. License checking waits for the
    ''' Load event, and data setup waits for InitializeMainForm.
    ''' </summary>
    Sub New()
        InitializeComponent()
        Me.Text = "RADIO FREQUENCY ASSESSMENT TOOL - ALRILIX RFIATnet 1.92"
        license = New LicenseValidator()
        Dim tmpHID As QlmLicenseLib.QlmHardware = New QlmLicenseLib.QlmHardware()
        Try
            ' Any exception from the hardware query is swallowed here, so a machine without a
            ' readable UUID still reaches VerifyLicense, with computerID set to Nothing.
            computerID = tmpHID.GetBiosUuid()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' The license is checked before any page, DataSet or setup file is touched. On failure,
    ''' Environment.Exit ends the process at once with exit code 0.
    ''' </summary>
    Private Sub YourAppFrm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        If Not Me.VerifyLicense() Then
            Environment.[Exit](0)
        Else
            Me.InitializeMainForm()
        End If
    End Sub

    ''' <summary>
    ''' Makes two attempts. If the first validation fails, the activation dialog is shown and the
    ''' license is validated again, and only that second result counts. Any exception in either step
    ''' returns False, which makes the Load handler end the process.
    ''' </summary>
    Private Function VerifyLicense() As Boolean
        Try
            Dim result As Boolean = False
            Dim message As String = String.Empty

            If Not license.ValidateLicenseAtStartup(computerID, CType(2, ELicenseBinding), result, message) Then
                DisplayLicenseForm()
                ' The activation dialog's own result is not consulted; whatever the user did in
                ' it, access depends only on this second validation.
                If Not license.ValidateLicenseAtStartup(computerID, CType(2, ELicenseBinding), result, message) Then
                    Return False
                End If
            End If
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Shows the activation dialog modally with the shared validator and the hardware identifier,
    ''' so anything the dialog changes in the validator is seen by the re-validation that follows.
    ''' </summary>
    Private Function DisplayLicenseForm() As DialogResult
        Dim dlg = New RFIATnetActivationForm(license, computerID)
        Return dlg.ShowDialog()
    End Function


    ''' <summary>
    ''' Order matters. The DataSets must exist before GetLastSetupFile loads or resets a setup into
    ''' them, and the event handlers are added first so that pages built during that load can
    ''' already raise actions.
    ''' </summary>
    Private Sub InitializeMainForm()
        'show the Setup Page
        FillPanel(MainPanelControl, HomeFormObject)
        DSclean = New DataSet
        DSMgmModule.initDS(DSclean)
        DSworking = New DataSet
        DSMgmModule.initDS(DSworking)

        ' Must run only once, because each call appends three more rows. Later code assumes rows
        ' 0, 1 and 2 already exist, for example in the data storage window and in
        ' CheckMemoryUsage.
        For j As Integer = 0 To 2
            StoreLinkPars.Add({False, False, False, False, False})
        Next


        HomeFormObject.DataStorage.Appearance.BackColor = Color.SlateGray
        SetupButton.Appearance.BackColor = Color.Teal
        SetupButton.Appearance.BorderColor = Color.DarkSlateGray
        SetupButton.Appearance.ForeColor = Color.White
        ' Matches the Setup button highlight set just above, so the first click on Setup is
        ' recognised as the current page and restyles nothing.
        SelectedPage = 0
        AddHandler HomeFormObject.ActionHome, AddressOf ActionHome
        AddHandler VictimFormObject.UserInteraction, AddressOf SystemPanelInteraction
        AddHandler InterfererFormObject.UserInteraction, AddressOf SystemPanelInteraction
        AddHandler MultiRunMgmObj.ActionClose, AddressOf CloseMultiRun
        AddHandler HomeFormObject.LinkSetupMgmObj.UserInteraction, AddressOf SystemPanelInteraction
        ' Either loads the file named in LastSetup.txt or falls back to a fresh default setup, and
        ' leaves the home page in the panel.
        GetLastSetupFile()
    End Sub

    ''' <summary>
    ''' Called after every page button click, including a click on the page already shown. It first
    ''' flushes edits that are still pending from the page being left, then shows the target page,
    ''' so the DataSets are current before any summary reads them.
    ''' </summary>
    Private Sub RefreshView()
        LayoutControl.BestFit()
        Select Case SelectedPage
            Case 0      'SETUP page
                'update UIto DS
                If VictimToUpdate Then
                    ' Victim edits are written only here, when the setup page is shown. Moving
                    ' from the victim page to the interferers or statistics page leaves
                    ' VictimToUpdate set until setup is shown again.
                    UItoDSModule.UpdateDS_Victim(DSworking, DSclean, VictimFormObject)
                End If
                ' Both interferer updates depend on the same flag and run in this order: first the
                ' interferer tables, then the single subset IDs.
                If InterfererToUpdate Then
                    UItoDSModule.UpdateDS_Interferer(DSworking, DSclean, InterfererFormObject)
                End If
                If InterfererToUpdate Then
                    UItoDSModule.UpdateDS_SingleSubsetID(DSworking, DSclean, InterfererFormObject)
                End If
                'then refresh UI
                'Show the SETUP Page
                FillPanel(MainPanelControl, HomeFormObject)

                FillHomeVictimSummary()
                FillHomeInterfererSummary()
                If AntennaPatternPreviewObj IsNot Nothing Then
                    AntennaPatternPreviewObj.InitAntennaChart(Me)
                End If
                ' UpdateCriterion runs every time the setup page is shown. The epoch comparison in
                ' CheckAndAllign runs only when victim edits were just written.
                UpdateCriterion()
                If VictimToUpdate Then
                    CheckAndAllign()
                End If
                ' Clearing both markers after the writes means another visit to setup with no
                ' edits does not write the same data again.
                VictimToUpdate = False
                InterfererToUpdate = False
            Case 1      'VICTIM SETUP page
                'Show the VICTIM Setup Page
                FillPanel(MainPanelControl, VictimFormObject)
                VictimFormObject.RefreshMe()
                ' Set once the victim page is visible, so any later page change treats the victim
                ' data as possibly edited.
                VictimToUpdate = True

                'update UIto DS
                If InterfererToUpdate Then
                    UItoDSModule.UpdateDS_Interferer(DSworking, DSclean, InterfererFormObject)
                End If
                If InterfererToUpdate Then
                    UItoDSModule.UpdateDS_SingleSubsetID(DSworking, DSclean, InterfererFormObject)
                End If
                'then refresh UI
                InterfererToUpdate = False
            ' The subset IDs from the home page go into the DataSets first, so AllignTabletoDS
            ' builds the interferer table from the current subsets before the page is refreshed
            ' and shown.
            Case 2      'INTERFERERS SETUP page
                'update the DS with the changes
                UItoDSModule.UpdateDS_subsetID(DSworking, DSclean, HomeFormObject)
                'update the interferers page
                InterfererFormObject.AllignTabletoDS(DSworking, DSclean)
                InterfererFormObject.RefreshMe()
                'then refresh the UI
                FillPanel(MainPanelControl, InterfererFormObject)
                InterfererToUpdate = True
            ' ImportStats was created by Buttons_Click before SelectedPage became 3. Pending
            ' interferer edits are still flushed here, as they are in cases 0 and 1.
            Case 3
                FillPanel(MainPanelControl, ImportStats)
                If InterfererToUpdate Then
                    UItoDSModule.UpdateDS_Interferer(DSworking, DSclean, InterfererFormObject)
                End If
                If InterfererToUpdate Then
                    UItoDSModule.UpdateDS_SingleSubsetID(DSworking, DSclean, InterfererFormObject)
                End If
                InterfererToUpdate = False
        End Select
    End Sub

    ''' <summary>
    ''' Removes whatever form the panel held without disposing it, so the page objects stay alive
    ''' and keep their state between visits. TopLevel has to be False before a Form can be added to
    ''' another control's Controls collection.
    ''' </summary>
    Private Sub FillPanel(PC As DevExpress.XtraEditors.PanelControl, frm As Form)
        PC.Controls.Clear()
        frm.TopLevel = False
        frm.Visible = True
        frm.Size = PC.Size
        PC.Controls.Add(frm)
    End Sub

    ''' <summary>
    ''' Works in three steps. It sets the visibility of the two summary groups, fills their text
    ''' fields from DSworking through DSMgmModule, and then relabels the rows according to the
    ''' receiver player type. The labels are changed at the end, so they override the visibility
    ''' chosen at the start.
    ''' </summary>
    Private Sub FillHomeVictimSummary()

        ' The string "NONE" hides a group; any other player type shows it, including types that
        ' the Select Case below hides again.
        If VictimFormObject.VRPlayerType = "NONE" Then
            HomeFormObject.LCGVRSummary.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Else
            HomeFormObject.LCGVRSummary.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        End If
        If VictimFormObject.VTPlayerType = "NONE" Then
            HomeFormObject.LCGVTSummary.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Else
            HomeFormObject.LCGVTSummary.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        End If

        DSMgmModule.GetVTSummary(DSworking,
                                 HomeFormObject.VTType.Text,
                                 HomeFormObject.VTID.Text,
                                 HomeFormObject.VTAntenna.Text,
                                 HomeFormObject.VTMaximumGain.Text,
                                 HomeFormObject.VTRSPowerLevel.Text,
                                 HomeFormObject.VTCarrierFrequency.Text,
                                 HomeFormObject.VTModulationScheme.Text)
        DSMgmModule.GetVRSummary(DSworking,
                                 HomeFormObject.VRtype.Text,
                                 HomeFormObject.VRID.Text,
                                 HomeFormObject.VRAntenna.Text,
                                 HomeFormObject.VRMaximumGain.Text,
                                 HomeFormObject.VRNoiseTemperature.Text,
                                 HomeFormObject.VRCarrierLoopBW.Text,
                                 HomeFormObject.VRDataLoopBW.Text)

        ' An IFIC receiver shows its IFIC bandwidth in the carrier-loop slot and has no data loop.
        If VictimFormObject.VRMainFormObject.IficFlag Then
            HomeFormObject.LCICarrierLoop.Text = "IFIC Bandwidth"
            HomeFormObject.VRDataLoopBW.Visible = False
        Else
            HomeFormObject.LCICarrierLoop.Text = "Carrier Loop Bandwidth"
            HomeFormObject.VRDataLoopBW.Visible = True
        End If

        ' For example, a "RADAR" receiver with a "SAT" transmitter first shows the VT group and
        ' then hides it here. Types not listed, such as "NONE", keep whatever label texts were set
        ' before.
        Select Case VictimFormObject.VRPlayerType
            Case "SAT", "ES", "EXT", "AIRPLANE"
                HomeFormObject.LCINoise.Text = "Noise Temperature"
                ' Keeps the "IFIC Bandwidth" label set above, so an IFIC receiver of these types
                ' is not relabelled.
                If Not VictimFormObject.VRMainFormObject.IficFlag Then HomeFormObject.LCICarrierLoop.Text = "Carrier Loop Bandwidth"
                HomeFormObject.LCIDataLoop.Text = "Data Loop Bandwidth"
            Case "FSS", "RADAR", "AIRBORNE"
                HomeFormObject.LCGVTSummary.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                HomeFormObject.LCINoise.Text = "Sensor Type"
                HomeFormObject.LCICarrierLoop.Text = "Center Frequency"
                HomeFormObject.LCIDataLoop.Text = "Bandwidth"
            Case "PS"
                HomeFormObject.LCGVTSummary.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                HomeFormObject.LCINoise.Text = "Sensor Type"
                HomeFormObject.LCICarrierLoop.Text = "Center Frequency"
                HomeFormObject.LCIDataLoop.Text = "Bandwidth"
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds the whole interferer grid from DSworking on every call, so callers must write
    ''' interferer edits into the DataSet first.
    ''' </summary>
    Sub FillHomeInterfererSummary()
        HomeFormObject.RebuildGrid(DSworking)
    End Sub

    ''' <summary>
    ''' Dispatches named actions from the setup page. Each tool window is held in one field: Nothing
    ''' means not open, so a second request while it is open does nothing. CloseWindow resets the
    ''' field (the all-patterns window raises no CloseEvent: its closed, disposed form counts as not open).
    ''' </summary>
    Sub ActionHome(ActionName As String)
        Select Case ActionName
            Case "ANTENNAPREVIEW"
                ' The chart is initialised from this form's data before the window is shown. The
                ' CloseEvent hook lets CloseWindow("ANTENNAPATTERNPRE") reset the field.
                If AntennaPatternPreviewObj Is Nothing Then
                    AntennaPatternPreviewObj = New AntennaPatternPre
                    AntennaPatternPreviewObj.InitAntennaChart(Me)
                    AntennaPatternPreviewObj.Show()
                    AddHandler AntennaPatternPreviewObj.CloseEvent, AddressOf CloseWindow
                End If
            Case "ANTENNAMANAGER"
                If AntennaPatternMgM Is Nothing OrElse AntennaPatternMgM.IsDisposed Then
                    AntennaPatternMgM = New AllAntennaPatternsShow
                    AntennaPatternMgM.Show()
                End If
            Case "GSOUTILITIES"
                If GSOUtilitiesObj Is Nothing Then
                    GSOUtilitiesObj = New GSOUtilities
                    GSOUtilitiesObj.Show()
                    AddHandler GSOUtilitiesObj.CloseEvent, AddressOf CloseWindow
                End If
            Case "DATASTORAGE"
                If DataStorageObj Is Nothing Then
                    ' Before showing the window, it copies the current selection and flags into
                    ' it. Every optional output is then disabled and re-enabled only by player
                    ' type, so controls never stay enabled from an earlier configuration.
                    DataStorageObj = New DataStorageForm
                    DataStorageObj.SetSelection(StoreLinkPars, DataStorageTxt)

                    DataStorageObj.ITGainHistogram.Checked = ITGainHistogramFlag
                    DataStorageObj.VictimElevation.Checked = VictimElevationFlag
                    DataStorageObj.PFDvsElevationPlot.Checked = PFDvsElevationFlag
                    DataStorageObj.ResolutionGain.Text = ITGainHistogramResolution.ToString()
                    DataStorageObj.ResolutionElevation.Text = VictimElevationResolution.ToString()

                    DataStorageObj.ITGainHistogram.Enabled = False
                    DataStorageObj.VictimElevation.Enabled = False
                    DataStorageObj.PFDvsElevationPlot.Enabled = False
                    DataStorageObj.ResolutionElevation.Enabled = False
                    DataStorageObj.ResolutionGain.Enabled = False


                    ' For example, receiver "FSS" with transmitter "SAT" enables only the gain
                    ' histogram, and its resolution box only if the histogram is already checked.
                    If VictimFormObject.VRPlayerType = "FSS" Then
                        DataStorageObj.ITGainHistogram.Enabled = True
                        If DataStorageObj.ITGainHistogram.Checked = True Then
                            DataStorageObj.ResolutionGain.Enabled = True
                        End If
                    End If

                    ' Elevation output is allowed when either end of the victim link is "ES", but
                    ' the PFD plot below only when the receiver is "ES".
                    If VictimFormObject.VRPlayerType = "ES" Or VictimFormObject.VTPlayerType = "ES" Then
                        DataStorageObj.VictimElevation.Enabled = True
                        If DataStorageObj.VictimElevation.Checked = True Then
                            DataStorageObj.ResolutionElevation.Enabled = True
                        End If
                    End If

                    If VictimFormObject.VRPlayerType = "ES" Then
                        DataStorageObj.PFDvsElevationPlot.Enabled = True
                    End If
                    DataStorageObj.Show()
                    AddHandler DataStorageObj.CloseEvent, AddressOf CloseWindow
                End If

            Case "EXTERNALCONVERSION"
                If ExternalConversionObj Is Nothing Then
                    ExternalConversionObj = New ExternalConversionForm
                    ExternalConversionObj.Show()
                    AddHandler ExternalConversionObj.closeEvent, AddressOf CloseWindow
                End If
            Case "ESDB"
                If ESDataBaseMgm Is Nothing Then
                    ESDataBaseMgm = New DataBaseEarthStationForm
                    ESDataBaseMgm.Show()
                    AddHandler ESDataBaseMgm.CloseEvent, AddressOf CloseWindow
                End If
            Case "SATDB"
                If SCDataBaseMgm Is Nothing Then
                    SCDataBaseMgm = New DataBaseSatelliteForm
                    SCDataBaseMgm.Show()
                    AddHandler SCDataBaseMgm.CloseEvent, AddressOf CloseWindow
                End If
            Case "AREATOOL"
                If EarthArea Is Nothing Then
                    EarthArea = New SurfaceAreaForm
                    EarthArea.Show()
                    AddHandler EarthArea.CloseEvent, AddressOf CloseWindow
                End If
            Case "LINK SETUP MANAGER"
                ' This form stays hidden while the modal link setup dialog runs. The dialog object
                ' belongs to the home form and is reused, so a Cancel result only hides it rather
                ' than disposing it.
                Me.Hide()
                HomeFormObject.LinkSetupMgmObj.ShowDialog()
                If HomeFormObject.LinkSetupMgmObj.DialogResult = DialogResult.Cancel Then
                    HomeFormObject.LinkSetupMgmObj.Hide()
                End If
                Me.Show()
            Case "SIMULATION FILE GENERATOR"
                Me.Hide()
                ' Same hide, modal dialog, show pattern as the link setup manager, using the home
                ' form's reusable generator dialog.
                HomeFormObject.SetupGeneratorObj.ShowDialog()
                If HomeFormObject.SetupGeneratorObj.DialogResult = DialogResult.Cancel Then
                    HomeFormObject.SetupGeneratorObj.Hide()
                End If
                Me.Show()
            Case "LOADSETUP"
                LoadSetupDialog()
            Case "SAVESETUP"
                Dim result As Boolean = True
                Try
                    ' Overwrites the current SetupFilePath. A failure sets result to False and
                    ' shows a warning.
                    UItoDSModule.StoreSetup(DSworking, DSclean, Me, SetupFilePath)
                Catch ex As Exception
                    result = False
                End Try
                If result Then
                    Dim msgs As MsgPopUp
                    ' The message shows the name from the home page's SetupFile box, not the full
                    ' SetupFilePath that was actually written.
                    msgs = New MsgPopUp("" & HomeFormObject.SetupFile.Text & vbCrLf & " SUCCESFULLY OVERWRITTEN!")
                    msgs.ShowDialog()
                    If msgs.DialogResult = DialogResult.Yes Then
                        msgs.Dispose()
                        Return
                    End If
                Else
                    Dim msgs As MsgPopUp
                    msgs = New MsgPopUp("WARNING!" & vbCrLf & "SETUP NOT SAVED")
                    msgs.ShowDialog()
                    msgs.Dispose()
                End If
            Case "SAVEASSETUP"
                SaveSetupDialog()
            Case "GETDATE"
                Dim CorrectFlag As Boolean = False
                Dim tmpDate As Date
                Dim tmpTime As String = ""
                Dim tmpFile As String = ""
                ' The epoch is read from DSclean, not DSworking, so only values already in DSclean
                ' are found. When CorrectFlag comes back False, the fields are reset to today at
                ' "00:00:00".
                DSMgmModule.GetDateAndTime(DSclean, tmpDate, tmpTime, CorrectFlag, tmpFile)
                Dim msgs As MsgPopUp
                If CorrectFlag Then
                    HomeFormObject.EpochDate.DateTime = tmpDate
                    HomeFormObject.EpochTime.Text = tmpTime
                    msgs = New MsgPopUp("Epoch date and time taken from" & vbCrLf & tmpFile)
                    msgs.ShowDialog()
                    If msgs.DialogResult = DialogResult.Yes Then
                        msgs.Dispose()
                        Return
                    End If
                Else
                    HomeFormObject.EpochDate.DateTime = Date.Today
                    HomeFormObject.EpochTime.Text = "00:00:00"
                    msgs = New MsgPopUp("Epoch date and time cannot be retrieved")
                    msgs.ShowDialog()
                    If msgs.DialogResult = DialogResult.Yes Then
                        msgs.Dispose()
                        Return
                    End If
                End If

            ' Runs in order: write the page settings into the DataSets, check consistency, compare
            ' against the setup file, and then start. If anything is unsaved, the user must
            ' overwrite or save first, and the action calls itself again so every check repeats on
            ' the saved state.
            Case "STARTSIMULATION"
                'update the DSworking and the DSclean
                UItoDSModule.UpdateDS_GeneralInfo(DSworking, HomeFormObject, InterfererFormObject.NumberOfInterferer)
                ' The GeneralInfo row of DSclean is cleaned before being rewritten, so values left
                ' from an earlier run do not survive in it. DSworking is rewritten without
                ' cleaning.
                DSMgmModule.CleanRow(DSclean.Tables("GeneralInfo").Rows(0))
                UItoDSModule.UpdateDS_GeneralInfo(DSclean, HomeFormObject, InterfererFormObject.NumberOfInterferer)
                UItoDSModule.UpdateDS_subsetID(DSworking, DSclean, HomeFormObject)

                'CHECK conditions
                If Not DSCheckModule.CheckConsistencySETUP(DSclean, SetupFilePath, False) Then
                    Return
                End If
                ' The duration and step are copied back from DSclean into the home page, and
                ' DSworking is rewritten from those texts, so the UI and both DataSets end up
                ' holding the same values.
                HomeFormObject.SimDuration.Text = DSMgmModule.DBLParameterToString(DSclean.Tables("GeneralInfo").Rows(0), "SimulationDuration")
                HomeFormObject.TimeStep.Text = DSMgmModule.DBLParameterToString(DSclean.Tables("GeneralInfo").Rows(0), "SimulationStep")
                UItoDSModule.UpdateDS_GeneralInfo(DSworking, HomeFormObject, InterfererFormObject.NumberOfInterferer)


                'END Condition check
                Dim stringoutput As String = ""
                ' True means DSclean matches the setup file on disk. In that case stringoutput is
                ' not used and the simulation may start.
                If (DSMgmModule.CheckDBvsFILE(DSclean, SetupFilePath, stringoutput)) Then
                    ' A True result here only shows a warning about differing epochs. It does not
                    ' stop the start.
                    If (DSCheckModule.CheckDateAndTime(DSclean)) Then
                        Dim simDateMessage As MsgPopUp
                        simDateMessage = New MsgPopUp("Simulation starting Epoch and Victim Epoch are different.")
                        simDateMessage.ShowDialog()
                        simDateMessage.Dispose()

                    End If
                    ' A False result means the estimated memory exceeds the limit. The user can
                    ' still continue with Yes, and any other answer returns without starting.
                    If CheckMemoryUsage() = False Then
                        'fail message
                        Dim MemoryWarningMessage As MsgPopUp2btn
                        MemoryWarningMessage = New MsgPopUp2btn("WARNING! Excessive memory usage could cause a crash of the SW" & vbCrLf & "Do you want to continue?")
                        MemoryWarningMessage.ShowDialog()
                        If MemoryWarningMessage.DialogResult = DialogResult.Yes Then
                            MemoryWarningMessage.Dispose()
                            Me.Hide()
                            ' All tool windows are closed before the simulation object is created,
                            ' so the data storage choices are copied into StoreLinkPars and the
                            ' database windows release their data.
                            CloseWindow("ALL")
                            'start Simulation
                            SimulationObj = New SimulationCls
                            AddHandler SimulationObj.StopSimulation, AddressOf InteractionSimulation
                            ' The simulation receives DSclean, so settings that exist only in
                            ' DSworking are not part of the run.
                            SimulationObj.InitSimulation(Me, DSclean)
                        ElseIf MemoryWarningMessage.DialogResult = DialogResult.No Then
                            MemoryWarningMessage.Dispose()
                            'DO-NOT-SAVE button is simply closing
                            Return
                        End If
                    Else
                        Me.Hide()
                        CloseWindow("ALL")
                        'start Simulation
                        SimulationObj = New SimulationCls
                        AddHandler SimulationObj.StopSimulation, AddressOf InteractionSimulation
                        SimulationObj.InitSimulation(Me, DSclean)
                    End If
                Else
                    Dim Message As SetupMgMMessageBox
                    If SetupFilePath <> "" Then
                        ' stringoutput carries the differences reported by CheckDBvsFILE into the
                        ' message box. Ignore overwrites the current file, Yes saves under a new
                        ' name, and Abort leaves everything unchanged.
                        Message = New SetupMgMMessageBox("The settings have been changed with respect to current setup file.", stringoutput)
                        Message.Button1.Text = "OVERWRITE CURRENT" & vbCrLf & "SETUP FILE"
                        Message.Button2.Text = "SAVE SETTINGS" & vbCrLf & "IN ANOTHER FILE"
                        Message.ShowDialog()
                        If Message.DialogResult = DialogResult.Ignore Then
                            UItoDSModule.StoreSetup(DSworking, DSclean, Me, SetupFilePath)
                            Message.Dispose()
                            ActionHome("STARTSIMULATION")
                        ElseIf Message.DialogResult = DialogResult.Yes Then
                            SaveSetupDialog()
                            Message.Dispose()
                            ActionHome("STARTSIMULATION")
                        ElseIf Message.DialogResult = DialogResult.Abort Then
                            Message.Dispose()
                            'Do nothing
                        End If
                    Else
                        ' With no current file there is nothing to overwrite, so the user is sent
                        ' straight to Save As, and the start is then tried again.
                        SaveSetupDialog()
                        ActionHome("STARTSIMULATION")

                    End If

                End If

            Case "NEW"
                'Launch MESSAGE to ask if there are pending changes
                Dim str As String = ""
                ' With no unsaved differences the setup is reset at once. Otherwise the user picks
                ' discard (reset), save (save only, no reset), or abort.
                If DSMgmModule.CheckDBvsFILE(DSclean, SetupFilePath, str) Then
                    RestoreNewFile()
                Else
                    Dim Message = New SetupMgMMessageBox("The settings have been changed with respect to current setup file", str)
                    Message.Button1.Text = "DISCARD CHANGES"
                    Message.Button2.Text = "SAVE SETUP"
                    Message.ShowDialog()
                    If Message.DialogResult = DialogResult.Ignore Then
                        RestoreNewFile()
                    ElseIf Message.DialogResult = DialogResult.Yes Then
                        SaveSetupDialog()
                    ElseIf Message.DialogResult = DialogResult.Abort Then
                        'Do nothing
                    End If
                    Message.Dispose()
                End If
            Case "QUIT"
                Me.Close()
            ' This form stays hidden until the multi-run window raises ActionClose, which
            ' CloseMultiRun handles.
            Case "MULTIRUN"
                Me.Hide()
                MultiRunMgmObj.Show()
        End Select

    End Sub

    ''' <summary>
    ''' If the dialog is cancelled, nothing is written and neither the title nor LastSetup.txt
    ''' changes. The title and LastSetup.txt are filled from SetupFilePath as it stands after
    ''' StoreSetup, not from the dialog's file name.
    ''' </summary>
    Private Sub SaveSetupDialog()
        Dim saveFileDialog1 As New SaveFileDialog()
        saveFileDialog1.Title = "Open File Dialog"
        saveFileDialog1.Filter = "XML Setup Files (*.xml) | *.xml"
        saveFileDialog1.FilterIndex = 2
        saveFileDialog1.FileName = HomeFormObject.SetupFile.Text


        If saveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            FixExtension(saveFileDialog1.FileName, "xml")
            Call UItoDSModule.StoreSetup(DSworking, DSclean, Me, saveFileDialog1.FileName)
            HomeFormObject.SetupFile.Text = GetFilenameFromFilePath(SetupFilePath).Replace(".xml", "")
            Dim aWriter As StreamWriter
            ' LastSetup.txt is rewritten with a single line on every successful save or load, and
            ' GetLastSetupFile reads that first line at the next start.
            aWriter = New StreamWriter(SetupFolder & "\LastSetup.txt")
            aWriter.WriteLine(SetupFilePath)
            aWriter.Close()
        End If
    End Sub

    ''' <summary>
    ''' Offers .xml and .SET files, and a second extension test rejects any other pick. The page
    ''' summaries, the title and LastSetup.txt are updated only when LoadSetup reports success
    ''' through result.
    ''' </summary>
    Private Sub LoadSetupDialog()
        Dim result As Boolean = False
        Dim OpenFileDialog1 As New OpenFileDialog()
        OpenFileDialog1.Title = "Open File Dialog"
        OpenFileDialog1.Filter = "XML & SET Setup Files (*.xml, *.SET) | *.xml; *.SET"
        OpenFileDialog1.FilterIndex = 2

        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Tests the lower-case and upper-case spellings of SET separately, besides xml.
            If checkExtension(OpenFileDialog1.FileName, "xml") Or checkExtension(OpenFileDialog1.FileName, "SET") Or checkExtension(OpenFileDialog1.FileName, "set") Then
                DStoUIModule.LoadSetup(DSworking, DSclean, Me, OpenFileDialog1.FileName, result)
                If result Then
                    FillHomeVictimSummary()
                    FillHomeInterfererSummary()
                    UpdateCriterion()
                    HomeFormObject.SetupFile.Text = GetFilenameFromFilePath(SetupFilePath).Replace(".xml", "")
                    Dim aWriter As StreamWriter
                    aWriter = New StreamWriter(SetupFolder & "\LastSetup.txt")
                    aWriter.WriteLine(SetupFilePath)
                    aWriter.Close()
                    ' Called after a successful load, as it is again after a simulation ends in
                    ' InteractionSimulation.
                    HomeFormObject.SetFastMode()
                Else
                    Dim msgs As MsgPopUp
                    msgs = New MsgPopUp("WARNING!" & vbCrLf & "SETFILE NOT VALID")
                    msgs.ShowDialog()
                    If msgs.DialogResult = DialogResult.Yes Then
                        msgs.Dispose()
                        Return
                    End If

                End If
            Else
                'Mesage to inform that the file is not valid
                Dim msgs As MsgPopUp
                msgs = New MsgPopUp("WARNING!" & vbCrLf & "FILE NOT VALID")
                msgs.ShowDialog()
                msgs.Dispose()
                Return
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies the receiver's IFIC flag, player type and parsed noise temperature into the home
    ''' form, and then has it recompute every criterion with "ALL". Callers change these victim
    ''' inputs before calling.
    ''' </summary>
    Sub UpdateCriterion()
        HomeFormObject.VictimIFIC = VictimFormObject.VRMainFormObject.IficFlag
        HomeFormObject.VRPlayerType = VictimFormObject.VRPlayerType
        HomeFormObject.NoiseTemperature = TextBoxToDouble(VictimFormObject.VRMainFormObject.HWPars.NoiseTemp.Text)
        HomeFormObject.UpdateCriterion("ALL")
    End Sub

    ''' <summary>
    ''' Each named branch detaches the CloseEvent handler, closes and disposes the window and sets
    ''' its field to Nothing. ActionHome and SystemPanelInteraction test for exactly that state
    ''' before creating a window.
    ''' </summary>
    Sub CloseWindow(windowName As String)
        Select Case windowName
            Case "ANTENNAPATTERNPRE"
                If AntennaPatternPreviewObj IsNot Nothing Then
                    RemoveHandler AntennaPatternPreviewObj.CloseEvent, AddressOf CloseWindow
                    AntennaPatternPreviewObj.Close()
                    AntennaPatternPreviewObj.Dispose()
                    AntennaPatternPreviewObj = Nothing
                End If
            Case "GSOUTILITIES"
                If GSOUtilitiesObj IsNot Nothing Then
                    RemoveHandler GSOUtilitiesObj.CloseEvent, AddressOf CloseWindow
                    GSOUtilitiesObj.Close()
                    GSOUtilitiesObj.Dispose()
                    GSOUtilitiesObj = Nothing
                End If
            Case "EXTERNALCONVERSION"
                If ExternalConversionObj IsNot Nothing Then
                    RemoveHandler ExternalConversionObj.closeEvent, AddressOf CloseWindow
                    ExternalConversionObj.Close()
                    ExternalConversionObj.Dispose()
                    ExternalConversionObj = Nothing
                End If
            ' Does not close anything: it copies the victim location into the GSO window. It reads
            ' GSOUtilitiesObj without a null test, so that window must already be open. Receiver
            ' types other than "ES" and "FSS" leave the fields unchanged.
            Case "GSOfromVictim"
                If VictimFormObject.VRPlayerType = "ES" Then
                    GSOUtilitiesObj.LongitudeLocation.Text = VictimFormObject.VRMainFormObject.DynES.Longitude.Text
                    GSOUtilitiesObj.LatitudeLocation.Text = VictimFormObject.VRMainFormObject.DynES.Latitude.Text
                ElseIf VictimFormObject.VRPlayerType = "FSS" Then
                    GSOUtilitiesObj.LongitudeLocation.Text = VictimFormObject.VRMainFormObject.DynVRFSS.Longitude.Text
                    GSOUtilitiesObj.LatitudeLocation.Text = VictimFormObject.VRMainFormObject.DynVRFSS.Latitude.Text
                End If
            Case "DATASTORAGE"
                If DataStorageObj IsNot Nothing Then
                    ' GetSelection writes the window's choices back into the shared StoreLinkPars
                    ' rows and DataStorageTxt. The test below then colours the home button green
                    ' when any listed position is True: all of rows 0 and 2, and position 4 of row
                    ' 1. For example, if only StoreLinkPars(1)(0) is True, the button stays
                    ' SlateGray.
                    DataStorageObj.GetSelection(StoreLinkPars, DataStorageTxt)
                    If StoreLinkPars(0)(0) Or StoreLinkPars(0)(1) Or StoreLinkPars(0)(2) Or StoreLinkPars(0)(3) Or StoreLinkPars(1)(4) Or StoreLinkPars(0)(4) _
                    Or StoreLinkPars(2)(0) Or StoreLinkPars(2)(1) Or StoreLinkPars(2)(2) Or StoreLinkPars(2)(3) Or StoreLinkPars(2)(4) Then
                        HomeFormObject.DataStorage.Appearance.BackColor = Color.DarkGreen
                    Else
                        HomeFormObject.DataStorage.Appearance.BackColor = Color.SlateGray
                    End If

                    If DataStorageObj.ITGainHistogram.Checked Then
                        ITGainHistogramFlag = True
                    Else
                        ITGainHistogramFlag = False
                    End If
                    If DataStorageObj.VictimElevation.Checked Then
                        VictimElevationFlag = True
                    Else
                        VictimElevationFlag = False
                    End If
                    If DataStorageObj.PFDvsElevationPlot.Checked Then
                        PFDvsElevationFlag = True
                    Else
                        PFDvsElevationFlag = False
                    End If
                    ' The resolution boxes are parsed with TextBoxToDouble, so the fields receive
                    ' whatever that function returns for the current text.
                    ITGainHistogramResolution = TextBoxToDouble(DataStorageObj.ResolutionGain.Text)
                    VictimElevationResolution = TextBoxToDouble(DataStorageObj.ResolutionElevation.Text)
                    RemoveHandler DataStorageObj.CloseEvent, AddressOf CloseWindow

                    DataStorageObj.Close()
                    DataStorageObj.Dispose()
                    DataStorageObj = Nothing
                End If
            Case "ESDB"
                If ESDataBaseMgm IsNot Nothing Then
                    RemoveHandler ESDataBaseMgm.CloseEvent, AddressOf CloseWindow
                    ESDataBaseMgm.Close()
                    ESDataBaseMgm.Dispose()
                    ESDataBaseMgm = Nothing
                    ' All the earth-station panels reload their database after the editor closes,
                    ' so records changed there become visible in the panels.
                    VictimFormObject.VTMainFormObject.DynES.RefreshDB()
                    VictimFormObject.VRMainFormObject.DynES.RefreshDB()
                    InterfererFormObject.ITMainFormObject.DynES.RefreshDB()
                    InterfererFormObject.IRMainFormObject.DynES.RefreshDB()
                    HomeFormObject.LinkSetupMgmObj.DynES_TX.RefreshDB()
                    HomeFormObject.LinkSetupMgmObj.DynES_RX.RefreshDB()
                End If
            Case "SATDB"
                If SCDataBaseMgm IsNot Nothing Then
                    RemoveHandler SCDataBaseMgm.CloseEvent, AddressOf CloseWindow
                    SCDataBaseMgm.Close()
                    SCDataBaseMgm.Dispose()
                    SCDataBaseMgm = Nothing
                    ' Satellite counterpart of the earth-station refresh above, covering the same
                    ' six panels.
                    VictimFormObject.VTMainFormObject.DynSat.RefreshDB()
                    VictimFormObject.VRMainFormObject.DynSat.RefreshDB()
                    InterfererFormObject.ITMainFormObject.DynSat.RefreshDB()
                    InterfererFormObject.IRMainFormObject.DynSat.RefreshDB()
                    HomeFormObject.LinkSetupMgmObj.DynSat_TX.RefreshDB()
                    HomeFormObject.LinkSetupMgmObj.DynSat_RX.RefreshDB()
                End If
            Case "AREATOOL"
                If EarthArea IsNot Nothing Then
                    RemoveHandler EarthArea.CloseEvent, AddressOf CloseWindow
                    EarthArea.Close()
                    EarthArea.Dispose()
                    EarthArea = Nothing
                End If
            ' Repeats the single-window branches one after another, with the same steps and side
            ' effects. The all-patterns window is not closed here.
            Case "ALL"
                If AntennaPatternPreviewObj IsNot Nothing Then
                    RemoveHandler AntennaPatternPreviewObj.CloseEvent, AddressOf CloseWindow
                    AntennaPatternPreviewObj.Close()
                    AntennaPatternPreviewObj.Dispose()
                    AntennaPatternPreviewObj = Nothing
                End If
                If GSOUtilitiesObj IsNot Nothing Then
                    RemoveHandler GSOUtilitiesObj.CloseEvent, AddressOf CloseWindow
                    GSOUtilitiesObj.Close()
                    GSOUtilitiesObj.Dispose()
                    GSOUtilitiesObj = Nothing
                End If
                If ExternalConversionObj IsNot Nothing Then
                    RemoveHandler ExternalConversionObj.closeEvent, AddressOf CloseWindow
                    ExternalConversionObj.Close()
                    ExternalConversionObj.Dispose()
                    ExternalConversionObj = Nothing
                End If
                If DataStorageObj IsNot Nothing Then
                    DataStorageObj.GetSelection(StoreLinkPars, DataStorageTxt)
                    If StoreLinkPars(0)(0) Or StoreLinkPars(0)(1) Or StoreLinkPars(0)(2) Or StoreLinkPars(0)(3) Or StoreLinkPars(1)(4) Or StoreLinkPars(0)(4) _
                    Or StoreLinkPars(2)(0) Or StoreLinkPars(2)(1) Or StoreLinkPars(2)(2) Or StoreLinkPars(2)(3) Or StoreLinkPars(2)(4) Then
                        HomeFormObject.DataStorage.Appearance.BackColor = Color.DarkGreen
                    Else
                        HomeFormObject.DataStorage.Appearance.BackColor = Color.SlateGray
                    End If

                    If DataStorageObj.ITGainHistogram.Checked Then
                        ITGainHistogramFlag = True
                    Else
                        ITGainHistogramFlag = False
                    End If
                    If DataStorageObj.VictimElevation.Checked Then
                        VictimElevationFlag = True
                    Else
                        VictimElevationFlag = False
                    End If
                    If DataStorageObj.PFDvsElevationPlot.Checked Then
                        PFDvsElevationFlag = True
                    Else
                        PFDvsElevationFlag = False
                    End If
                    ITGainHistogramResolution = TextBoxToDouble(DataStorageObj.ResolutionGain.Text)
                    VictimElevationResolution = TextBoxToDouble(DataStorageObj.ResolutionElevation.Text)

                    RemoveHandler DataStorageObj.CloseEvent, AddressOf CloseWindow
                    DataStorageObj.Close()
                    DataStorageObj.Dispose()
                    DataStorageObj = Nothing
                End If
                If ESDataBaseMgm IsNot Nothing Then
                    RemoveHandler ESDataBaseMgm.CloseEvent, AddressOf CloseWindow
                    ESDataBaseMgm.Close()
                    ESDataBaseMgm.Dispose()
                    ESDataBaseMgm = Nothing
                    VictimFormObject.VTMainFormObject.DynES.RefreshDB()
                    VictimFormObject.VRMainFormObject.DynES.RefreshDB()
                    InterfererFormObject.ITMainFormObject.DynES.RefreshDB()
                    InterfererFormObject.IRMainFormObject.DynES.RefreshDB()
                    HomeFormObject.LinkSetupMgmObj.DynES_TX.RefreshDB()
                    HomeFormObject.LinkSetupMgmObj.DynES_RX.RefreshDB()
                End If
                If SCDataBaseMgm IsNot Nothing Then
                    RemoveHandler SCDataBaseMgm.CloseEvent, AddressOf CloseWindow
                    SCDataBaseMgm.Close()
                    SCDataBaseMgm.Dispose()
                    SCDataBaseMgm = Nothing
                    VictimFormObject.VTMainFormObject.DynSat.RefreshDB()
                    VictimFormObject.VRMainFormObject.DynSat.RefreshDB()
                    InterfererFormObject.ITMainFormObject.DynSat.RefreshDB()
                    InterfererFormObject.IRMainFormObject.DynSat.RefreshDB()
                    HomeFormObject.LinkSetupMgmObj.DynSat_TX.RefreshDB()
                    HomeFormObject.LinkSetupMgmObj.DynSat_RX.RefreshDB()
                End If
                If EarthArea IsNot Nothing Then
                    RemoveHandler EarthArea.CloseEvent, AddressOf CloseWindow
                    EarthArea.Close()
                    EarthArea.Dispose()
                    EarthArea = Nothing
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Handles the lifecycle messages from the simulation and the summary. STOP tears down the
    ''' results and returns to setup. COMPLETE tears down the results but keeps the simulation for
    ''' the summary window. END disposes the summary and the simulation and returns to setup.
    ''' </summary>
    Sub InteractionSimulation(Action As String)
        Select Case Action
            Case "STOP"
                ' The handler is detached before teardown, so a further StopSimulation raised by
                ' the disposed object does not reach this method again.
                RemoveHandler SimulationObj.StopSimulation, AddressOf InteractionSimulation
                SimulationObj.ResultsObj.Hide()
                SimulationObj.ResultsObj.CloseForm("ALL")
                SimulationObj.ResultsObj.DisposeObjects()
                SimulationObj.ResultsObj.Dispose()
                SimulationObj.ResultsObj = Nothing
                SimulationObj.Dispose()
                'Sistema forzatamente la Large Object Heap (LOH)
                Runtime.GCSettings.LargeObjectHeapCompactionMode = Runtime.GCLargeObjectHeapCompactionMode.CompactOnce
                ' Forza immediatamente l'esecuzione del garbage collection.
                GC.Collect()
                Me.Show()
                HomeFormObject.SetFastMode()
            Case "COMPLETE"
                RemoveHandler SimulationObj.StopSimulation, AddressOf InteractionSimulation
                ' The summary is built from SimulationObj while its results object still exists,
                ' and the results are released only afterwards. This form stays hidden until END.
                SimulationSummaryObj = New SummaryDisplay
                SimulationSummaryObj.InitAll(SimulationObj)
                AddHandler SimulationSummaryObj.Interaction, AddressOf InteractionSimulation
                SimulationObj.ResultsObj.Hide()
                SimulationObj.ResultsObj.CloseForm("ALL")
                SimulationObj.ResultsObj.DisposeObjects()
                SimulationObj.ResultsObj.Dispose()
                SimulationObj.ResultsObj = Nothing
                'Sistema forzatamente la Large Object Heap (LOH)
                Runtime.GCSettings.LargeObjectHeapCompactionMode = Runtime.GCLargeObjectHeapCompactionMode.CompactOnce
                ' Forza immediatamente l'esecuzione del garbage collection.
                GC.Collect()
                SimulationSummaryObj.Show()
            Case "END"
                RemoveHandler SimulationSummaryObj.Interaction, AddressOf InteractionSimulation
                SimulationSummaryObj.EraseObject()
                SimulationSummaryObj.Dispose()
                SimulationSummaryObj = Nothing
                ' The simulation's RTF object outlives COMPLETE for the summary's use and is
                ' released only here, before the simulation itself is disposed.
                SimulationObj.SimFileRTF.Dispose()
                SimulationObj.SimFileRTF = Nothing
                SimulationObj.Dispose()
                'Sistema forzatamente la Large Object Heap (LOH)
                Runtime.GCSettings.LargeObjectHeapCompactionMode = Runtime.GCLargeObjectHeapCompactionMode.CompactOnce
                ' Forza immediatamente l'esecuzione del garbage collection.
                GC.Collect()
                Me.Show()
                HomeFormObject.SetFastMode()
        End Select
    End Sub

    ''' <summary>
    ''' Resets to a fresh setup. It builds new DataSets first, then new victim and interferer forms
    ''' with "SAT" transmitter and "ES" receiver defaults, and writes them into the DataSets. The
    ''' result is saved as NewFile.xml in SetupFolder, so later CheckDBvsFILE calls have a matching
    ''' file to compare with.
    ''' </summary>
    Private Sub RestoreNewFile()
        HomeFormObject.SetDefault()
        'RESET the Dataset to default
        DSclean.Dispose()
        DSclean = New DataSet()
        DSMgmModule.initDS(DSclean)
        DSworking.Dispose()
        DSworking = New DataSet
        DSMgmModule.initDS(DSworking)

        VictimFormObject.Dispose()
        VictimFormObject = New VictimForm
        InterfererFormObject.Dispose()
        InterfererFormObject = New InterfererForm
        VictimFormObject.VTPlayerType = "SAT"
        VictimFormObject.VRPlayerType = "ES"
        VictimFormObject.RefreshUIView()
        UItoDSModule.UpdateDS_Victim(DSworking, DSclean, VictimFormObject)
        InterfererFormObject.NewFile(DSworking, DSclean)

        DataStorageTxt = False
        ' Only rows 1 and 2 are cleared; row 0 of StoreLinkPars keeps its earlier values across a
        ' reset.
        For i As Integer = 1 To 2
            StoreLinkPars(i)(0) = False
            StoreLinkPars(i)(1) = False
            StoreLinkPars(i)(2) = False
            StoreLinkPars(i)(3) = False
            StoreLinkPars(i)(4) = False
        Next
        SetupFilePath = SetupFolder & "\NewFile.xml"
        HomeFormObject.SetupFile.Text = "NewFile"
        FillHomeVictimSummary()
        FillHomeInterfererSummary()
        UpdateCriterion()

        UItoDSModule.UpdateDS_subsetID(DSworking, DSclean, HomeFormObject)
        ' Writes the default setup straight to disk, replacing any earlier NewFile.xml in
        ' SetupFolder without asking.
        UItoDSModule.StoreSetup(DSworking, DSclean, Me, SetupFolder & "\NewFile.xml")


        ' The replaced forms need their handlers again; the handlers added in InitializeMainForm
        ' stay on the disposed instances.
        AddHandler VictimFormObject.UserInteraction, AddressOf SystemPanelInteraction
        AddHandler InterfererFormObject.UserInteraction, AddressOf SystemPanelInteraction
        ' The victim form is placed in the panel briefly and then replaced by the home form, the
        ' same sequence GetLastSetupFile ends with.
        FillPanel(MainPanelControl, VictimFormObject)
        FillPanel(MainPanelControl, HomeFormObject)
    End Sub

    ''' <summary>
    ''' A missing or unreadable LastSetup.txt is swallowed, which leaves SetupFilePath Nothing. In
    ''' Visual Basic, Nothing equals "", so that case falls to RestoreNewFile. A path with any other
    ''' extension loads nothing and keeps the empty DataSets built by initDS.
    ''' </summary>
    Private Sub GetLastSetupFile()
        Dim result As Boolean = False
        Try
            Dim aReader As StreamReader
            aReader = New StreamReader(SetupFolder & "\LastSetup.txt")
            SetupFilePath = aReader.ReadLine
            aReader.Close()
        Catch ex As Exception
        End Try
        If SetupFilePath <> "" Then
            If checkExtension(SetupFilePath, "xml") Or checkExtension(SetupFilePath, "SET") Or checkExtension(SetupFilePath, "set") Then
                DStoUIModule.LoadSetup(DSworking, DSclean, Me, SetupFilePath, result)
                If result Then
                    FillHomeVictimSummary()
                    FillHomeInterfererSummary()
                    UpdateCriterion()
                    HomeFormObject.SetupFile.Text = GetFilenameFromFilePath(SetupFilePath).Replace(".xml", "")
                Else
                    ' A named file that fails to load is replaced by a fresh default setup rather
                    ' than reported to the user.
                    RestoreNewFile()
                End If
            End If
        Else
            RestoreNewFile()
        End If
        FillPanel(MainPanelControl, VictimFormObject)
        FillPanel(MainPanelControl, HomeFormObject)
    End Sub

    ''' <summary>
    ''' Dispatches on the clicked button's Name. Clicking the page already shown skips the restyling
    ''' but still calls RefreshView, so pending edits are flushed and the setup summaries rebuilt
    ''' again.
    ''' </summary>
    Private Sub Buttons_Click(sender As Object, e As EventArgs) Handles SetupButton.Click, VictimButton.Click, InterferersButton.Click, ImportStatsButton.Click
        Select Case CType(sender, DevExpress.XtraEditors.SimpleButton).Name
            Case "SetupButton"
                If SelectedPage = 0 Then
                Else
                    SetupButton.Appearance.BackColor = Color.Teal
                    SetupButton.Appearance.BorderColor = Color.DarkSlateGray
                    SetupButton.Appearance.ForeColor = Color.White

                    VictimButton.Appearance.BackColor = Color.White
                    VictimButton.Appearance.BorderColor = Color.DarkSlateGray
                    VictimButton.Appearance.ForeColor = Color.DarkSlateGray

                    InterferersButton.Appearance.BackColor = Color.White
                    InterferersButton.Appearance.BorderColor = Color.DarkSlateGray
                    InterferersButton.Appearance.ForeColor = Color.DarkSlateGray

                    ImportStatsButton.Appearance.BackColor = Color.LightSlateGray
                    ImportStatsButton.Appearance.BorderColor = Color.DarkSlateGray
                    ImportStatsButton.Appearance.ForeColor = Color.White
                    SelectedPage = 0
                End If
            Case "VictimButton"
                If SelectedPage = 1 Then
                Else
                    SetupButton.Appearance.BackColor = Color.White
                    SetupButton.Appearance.BorderColor = Color.DarkSlateGray
                    SetupButton.Appearance.ForeColor = Color.DarkSlateGray

                    VictimButton.Appearance.BackColor = Color.Teal
                    VictimButton.Appearance.BorderColor = Color.DarkSlateGray
                    VictimButton.Appearance.ForeColor = Color.White

                    InterferersButton.Appearance.BackColor = Color.White
                    InterferersButton.Appearance.BorderColor = Color.DarkSlateGray
                    InterferersButton.Appearance.ForeColor = Color.DarkSlateGray

                    ImportStatsButton.Appearance.BackColor = Color.LightSlateGray
                    ImportStatsButton.Appearance.BorderColor = Color.DarkSlateGray
                    ImportStatsButton.Appearance.ForeColor = Color.White
                    SelectedPage = 1
                End If
            Case "InterferersButton"
                If SelectedPage = 2 Then

                Else
                    VictimButton.Appearance.BackColor = Color.White
                    VictimButton.Appearance.BorderColor = Color.DarkSlateGray
                    VictimButton.Appearance.ForeColor = Color.DarkSlateGray

                    SetupButton.Appearance.BackColor = Color.White
                    SetupButton.Appearance.BorderColor = Color.DarkSlateGray
                    SetupButton.Appearance.ForeColor = Color.DarkSlateGray

                    InterferersButton.Appearance.BackColor = Color.Teal
                    InterferersButton.Appearance.BorderColor = Color.DarkSlateGray
                    InterferersButton.Appearance.ForeColor = Color.White

                    ImportStatsButton.Appearance.BackColor = Color.LightSlateGray
                    ImportStatsButton.Appearance.BorderColor = Color.DarkSlateGray
                    ImportStatsButton.Appearance.ForeColor = Color.White
                    SelectedPage = 2
                End If
            Case "ImportStatsButton"

                If SelectedPage <> 3 Then
                    SetupButton.Appearance.BackColor = Color.White
                    SetupButton.Appearance.BorderColor = Color.DarkSlateGray
                    SetupButton.Appearance.ForeColor = Color.DarkSlateGray

                    VictimButton.Appearance.BackColor = Color.White
                    VictimButton.Appearance.BorderColor = Color.DarkSlateGray
                    VictimButton.Appearance.ForeColor = Color.DarkSlateGray

                    InterferersButton.Appearance.BackColor = Color.White
                    InterferersButton.Appearance.BorderColor = Color.DarkSlateGray
                    InterferersButton.Appearance.ForeColor = Color.DarkSlateGray

                    ImportStatsButton.Appearance.BackColor = Color.FromArgb(15, 23, 46)
                    ImportStatsButton.Appearance.BorderColor = Color.FromArgb(15, 23, 46)
                    ImportStatsButton.Appearance.ForeColor = Color.White
                    SelectedPage = 3
                    ' The statistics page is created lazily here, because RefreshView case 3
                    ' places ImportStats in the panel and expects it to exist.
                    If ImportStats Is Nothing Then
                        ImportStats = New ImportStatisticsDisplay
                    End If

                End If
        End Select
        Call RefreshView()
    End Sub

    ''' <summary>
    ''' Applies the same white and DarkSlateGray colours that Buttons_Click gives to buttons that
    ''' are not selected.
    ''' </summary>
    Private Sub SelectedTile(button As DevExpress.XtraEditors.SimpleButton)
        button.Appearance.BackColor = Color.White
        button.Appearance.BorderColor = Color.DarkSlateGray
        button.Appearance.ForeColor = Color.DarkSlateGray
    End Sub

    ''' <summary>
    ''' Handles panel requests. The *SSO names recompute that panel's RAAN from the home page epoch.
    ''' The *DB names open the shared database window, loading the panel's database file when it
    ''' exists and prefilling the panel's values. If the window is already open, Hide then Show
    ''' brings it forward without changing its contents, so a second panel sees the first panel's
    ''' data.
    ''' </summary>
    Private Sub SystemPanelInteraction(Action As String)
        Select Case Action
            Case "VRSSO"
                VictimFormObject.VRMainFormObject.DynSat.UpdateSSORAAN(HomeFormObject.EpochDate.DateTime, HomeFormObject.EpochTime.Text)
            Case "VTSSO"
                VictimFormObject.VTMainFormObject.DynSat.UpdateSSORAAN(HomeFormObject.EpochDate.DateTime, HomeFormObject.EpochTime.Text)
            Case "IRSSO"
                InterfererFormObject.IRMainFormObject.DynSat.UpdateSSORAAN(HomeFormObject.EpochDate.DateTime, HomeFormObject.EpochTime.Text)
            Case "ITSSO"
                InterfererFormObject.ITMainFormObject.DynSat.UpdateSSORAAN(HomeFormObject.EpochDate.DateTime, HomeFormObject.EpochTime.Text)
            Case "ITESDB"
                If ESDataBaseMgm Is Nothing Then
                    ESDataBaseMgm = New DataBaseEarthStationForm
                    If File.Exists(InterfererFormObject.ITMainFormObject.DynES.DBfilepath) Then
                        ESDataBaseMgm.LoadDB(InterfererFormObject.ITMainFormObject.DynES.DBfilepath)
                    End If
                    ESDataBaseMgm.Show()
                    AddHandler ESDataBaseMgm.CloseEvent, AddressOf CloseWindow
                    ESDataBaseMgm.ID.Text = InterfererFormObject.ITMainFormObject.DynES.ID.Text
                    ESDataBaseMgm.Longitude.Text = InterfererFormObject.ITMainFormObject.DynES.Longitude.Text
                    ESDataBaseMgm.Altitude.Text = InterfererFormObject.ITMainFormObject.DynES.Altitude.Text
                    ESDataBaseMgm.Latitude.Text = InterfererFormObject.ITMainFormObject.DynES.Latitude.Text
                Else
                    ESDataBaseMgm.Hide()
                    ESDataBaseMgm.Show()

                End If
            Case "ITSATDB"
                If SCDataBaseMgm Is Nothing Then
                    SCDataBaseMgm = New DataBaseSatelliteForm
                    If File.Exists(InterfererFormObject.ITMainFormObject.DynSat.DBfilepath) Then
                        SCDataBaseMgm.LoadDB(InterfererFormObject.ITMainFormObject.DynSat.DBfilepath)
                    End If
                    SCDataBaseMgm.Show()
                    AddHandler SCDataBaseMgm.CloseEvent, AddressOf CloseWindow

                    SCDataBaseMgm.ID.Text = InterfererFormObject.ITMainFormObject.DynSat.ID.Text
                    SCDataBaseMgm.SemiMajorAxis.Text = InterfererFormObject.ITMainFormObject.DynSat.SemiMajorAxis.Text
                    SCDataBaseMgm.Eccentricity.Text = InterfererFormObject.ITMainFormObject.DynSat.Eccentricity.Text
                    SCDataBaseMgm.MeanAnomaly.Text = InterfererFormObject.ITMainFormObject.DynSat.MeanAnomaly.Text
                    SCDataBaseMgm.Inclination.Text = InterfererFormObject.ITMainFormObject.DynSat.Inclination.Text
                    SCDataBaseMgm.RightAscension.Text = InterfererFormObject.ITMainFormObject.DynSat.RightAscension.Text
                    SCDataBaseMgm.PerigeeArgument.Text = InterfererFormObject.ITMainFormObject.DynSat.PerigeeArgument.Text

                    ' The derived orbit values are recomputed only after all seven element texts
                    ' have been copied, because they are computed from those fields. The epoch is
                    ' copied after them.
                    SCDataBaseMgm.UpdateDynPars("Apogee")
                    SCDataBaseMgm.UpdateDynPars("Perigee")
                    SCDataBaseMgm.UpdateDynPars("TrueAnomaly")
                    SCDataBaseMgm.UpdateDynPars("RevolutionTime")

                    SCDataBaseMgm.EpochDate.DateTime = InterfererFormObject.ITMainFormObject.DynSat.EpochDate.DateTime
                    SCDataBaseMgm.EpochTime.Text = InterfererFormObject.ITMainFormObject.DynSat.EpochTime.Text
                Else
                    SCDataBaseMgm.Hide()
                    SCDataBaseMgm.Show()
                End If
            Case "IRESDB"
                If ESDataBaseMgm Is Nothing Then
                    ESDataBaseMgm = New DataBaseEarthStationForm
                    If File.Exists(InterfererFormObject.IRMainFormObject.DynES.DBfilepath) Then
                        ESDataBaseMgm.LoadDB(InterfererFormObject.IRMainFormObject.DynES.DBfilepath)
                    End If
                    ESDataBaseMgm.Show()
                    AddHandler ESDataBaseMgm.CloseEvent, AddressOf CloseWindow
                    ESDataBaseMgm.ID.Text = InterfererFormObject.IRMainFormObject.DynES.ID.Text
                    ESDataBaseMgm.Longitude.Text = InterfererFormObject.IRMainFormObject.DynES.Longitude.Text
                    ESDataBaseMgm.Altitude.Text = InterfererFormObject.IRMainFormObject.DynES.Altitude.Text
                    ESDataBaseMgm.Latitude.Text = InterfererFormObject.IRMainFormObject.DynES.Latitude.Text
                Else
                    ESDataBaseMgm.Hide()
                    ESDataBaseMgm.Show()

                End If
            Case "IRSATDB"
                If SCDataBaseMgm Is Nothing Then
                    SCDataBaseMgm = New DataBaseSatelliteForm
                    If File.Exists(InterfererFormObject.IRMainFormObject.DynSat.DBfilepath) Then
                        SCDataBaseMgm.LoadDB(InterfererFormObject.IRMainFormObject.DynSat.DBfilepath)
                    End If
                    SCDataBaseMgm.Show()
                    AddHandler SCDataBaseMgm.CloseEvent, AddressOf CloseWindow

                    SCDataBaseMgm.ID.Text = InterfererFormObject.IRMainFormObject.DynSat.ID.Text
                    SCDataBaseMgm.SemiMajorAxis.Text = InterfererFormObject.IRMainFormObject.DynSat.SemiMajorAxis.Text
                    SCDataBaseMgm.Eccentricity.Text = InterfererFormObject.IRMainFormObject.DynSat.Eccentricity.Text
                    SCDataBaseMgm.MeanAnomaly.Text = InterfererFormObject.IRMainFormObject.DynSat.MeanAnomaly.Text
                    SCDataBaseMgm.Inclination.Text = InterfererFormObject.IRMainFormObject.DynSat.Inclination.Text
                    SCDataBaseMgm.RightAscension.Text = InterfererFormObject.IRMainFormObject.DynSat.RightAscension.Text
                    SCDataBaseMgm.PerigeeArgument.Text = InterfererFormObject.IRMainFormObject.DynSat.PerigeeArgument.Text

                    SCDataBaseMgm.UpdateDynPars("Apogee")
                    SCDataBaseMgm.UpdateDynPars("Perigee")
                    SCDataBaseMgm.UpdateDynPars("TrueAnomaly")
                    SCDataBaseMgm.UpdateDynPars("RevolutionTime")

                    SCDataBaseMgm.EpochDate.DateTime = InterfererFormObject.IRMainFormObject.DynSat.EpochDate.DateTime
                    SCDataBaseMgm.EpochTime.Text = InterfererFormObject.IRMainFormObject.DynSat.EpochTime.Text

                Else
                    SCDataBaseMgm.Hide()
                    SCDataBaseMgm.Show()
                End If
            Case "VRESDB"
                If ESDataBaseMgm Is Nothing Then
                    ESDataBaseMgm = New DataBaseEarthStationForm
                    If File.Exists(VictimFormObject.VRMainFormObject.DynES.DBfilepath) Then
                        ESDataBaseMgm.LoadDB(VictimFormObject.VRMainFormObject.DynES.DBfilepath)
                    End If
                    ESDataBaseMgm.Show()
                    AddHandler ESDataBaseMgm.CloseEvent, AddressOf CloseWindow
                    ESDataBaseMgm.ID.Text = VictimFormObject.VRMainFormObject.DynES.ID.Text
                    ESDataBaseMgm.Longitude.Text = VictimFormObject.VRMainFormObject.DynES.Longitude.Text
                    ESDataBaseMgm.Altitude.Text = VictimFormObject.VRMainFormObject.DynES.Altitude.Text
                    ESDataBaseMgm.Latitude.Text = VictimFormObject.VRMainFormObject.DynES.Latitude.Text
                Else
                    ESDataBaseMgm.Hide()
                    ESDataBaseMgm.Show()

                End If
            Case "VRSATDB"
                If SCDataBaseMgm Is Nothing Then
                    SCDataBaseMgm = New DataBaseSatelliteForm
                    If File.Exists(VictimFormObject.VRMainFormObject.DynSat.DBfilepath) Then
                        SCDataBaseMgm.LoadDB(VictimFormObject.VRMainFormObject.DynSat.DBfilepath)
                    End If
                    SCDataBaseMgm.Show()
                    AddHandler SCDataBaseMgm.CloseEvent, AddressOf CloseWindow

                    SCDataBaseMgm.ID.Text = VictimFormObject.VRMainFormObject.DynSat.ID.Text
                    SCDataBaseMgm.SemiMajorAxis.Text = VictimFormObject.VRMainFormObject.DynSat.SemiMajorAxis.Text
                    SCDataBaseMgm.Eccentricity.Text = VictimFormObject.VRMainFormObject.DynSat.Eccentricity.Text
                    SCDataBaseMgm.MeanAnomaly.Text = VictimFormObject.VRMainFormObject.DynSat.MeanAnomaly.Text
                    SCDataBaseMgm.Inclination.Text = VictimFormObject.VRMainFormObject.DynSat.Inclination.Text
                    SCDataBaseMgm.RightAscension.Text = VictimFormObject.VRMainFormObject.DynSat.RightAscension.Text
                    SCDataBaseMgm.PerigeeArgument.Text = VictimFormObject.VRMainFormObject.DynSat.PerigeeArgument.Text

                    SCDataBaseMgm.UpdateDynPars("Apogee")
                    SCDataBaseMgm.UpdateDynPars("Perigee")
                    SCDataBaseMgm.UpdateDynPars("TrueAnomaly")
                    SCDataBaseMgm.UpdateDynPars("RevolutionTime")

                    SCDataBaseMgm.EpochDate.DateTime = VictimFormObject.VRMainFormObject.DynSat.EpochDate.DateTime
                    SCDataBaseMgm.EpochTime.Text = VictimFormObject.VRMainFormObject.DynSat.EpochTime.Text
                Else
                    SCDataBaseMgm.Hide()
                    SCDataBaseMgm.Show()
                End If
            Case "VTESDB"
                If ESDataBaseMgm Is Nothing Then
                    ESDataBaseMgm = New DataBaseEarthStationForm
                    If File.Exists(VictimFormObject.VTMainFormObject.DynES.DBfilepath) Then
                        ESDataBaseMgm.LoadDB(VictimFormObject.VTMainFormObject.DynES.DBfilepath)
                    End If
                    ESDataBaseMgm.Show()
                    AddHandler ESDataBaseMgm.CloseEvent, AddressOf CloseWindow
                    ESDataBaseMgm.ID.Text = VictimFormObject.VTMainFormObject.DynES.ID.Text
                    ESDataBaseMgm.Longitude.Text = VictimFormObject.VTMainFormObject.DynES.Longitude.Text
                    ESDataBaseMgm.Altitude.Text = VictimFormObject.VTMainFormObject.DynES.Altitude.Text
                    ESDataBaseMgm.Latitude.Text = VictimFormObject.VTMainFormObject.DynES.Latitude.Text
                Else
                    ESDataBaseMgm.Hide()
                    ESDataBaseMgm.Show()

                End If
            Case "VTSATDB"
                If SCDataBaseMgm Is Nothing Then
                    SCDataBaseMgm = New DataBaseSatelliteForm
                    If File.Exists(VictimFormObject.VTMainFormObject.DynSat.DBfilepath) Then
                        SCDataBaseMgm.LoadDB(VictimFormObject.VTMainFormObject.DynSat.DBfilepath)
                    End If
                    SCDataBaseMgm.Show()
                    AddHandler SCDataBaseMgm.CloseEvent, AddressOf CloseWindow

                    SCDataBaseMgm.ID.Text = VictimFormObject.VTMainFormObject.DynSat.ID.Text
                    SCDataBaseMgm.SemiMajorAxis.Text = VictimFormObject.VTMainFormObject.DynSat.SemiMajorAxis.Text
                    SCDataBaseMgm.Eccentricity.Text = VictimFormObject.VTMainFormObject.DynSat.Eccentricity.Text
                    SCDataBaseMgm.MeanAnomaly.Text = VictimFormObject.VTMainFormObject.DynSat.MeanAnomaly.Text
                    SCDataBaseMgm.Inclination.Text = VictimFormObject.VTMainFormObject.DynSat.Inclination.Text
                    SCDataBaseMgm.RightAscension.Text = VictimFormObject.VTMainFormObject.DynSat.RightAscension.Text
                    SCDataBaseMgm.PerigeeArgument.Text = VictimFormObject.VTMainFormObject.DynSat.PerigeeArgument.Text

                    SCDataBaseMgm.UpdateDynPars("Apogee")
                    SCDataBaseMgm.UpdateDynPars("Perigee")
                    SCDataBaseMgm.UpdateDynPars("TrueAnomaly")
                    SCDataBaseMgm.UpdateDynPars("RevolutionTime")

                    SCDataBaseMgm.EpochDate.DateTime = VictimFormObject.VTMainFormObject.DynSat.EpochDate.DateTime
                    SCDataBaseMgm.EpochTime.Text = VictimFormObject.VTMainFormObject.DynSat.EpochTime.Text
                Else
                    SCDataBaseMgm.Hide()
                    SCDataBaseMgm.Show()
                End If
            Case "RXESDB"
                If ESDataBaseMgm Is Nothing Then
                    ESDataBaseMgm = New DataBaseEarthStationForm
                    If File.Exists(HomeFormObject.LinkSetupMgmObj.DynES_RX.DBfilepath) Then
                        ESDataBaseMgm.LoadDB(HomeFormObject.LinkSetupMgmObj.DynES_RX.DBfilepath)
                    End If
                    ESDataBaseMgm.Show()
                    AddHandler ESDataBaseMgm.CloseEvent, AddressOf CloseWindow

                    ESDataBaseMgm.ID.Text = HomeFormObject.LinkSetupMgmObj.DynES_RX.ID.Text
                    ESDataBaseMgm.Longitude.Text = HomeFormObject.LinkSetupMgmObj.DynES_RX.Longitude.Text
                    ESDataBaseMgm.Altitude.Text = HomeFormObject.LinkSetupMgmObj.DynES_RX.Altitude.Text
                    ESDataBaseMgm.Latitude.Text = HomeFormObject.LinkSetupMgmObj.DynES_RX.Latitude.Text
                Else
                    ESDataBaseMgm.Hide()
                    ESDataBaseMgm.Show()
                End If
            Case "RXSATDB"
                If SCDataBaseMgm Is Nothing Then
                    SCDataBaseMgm = New DataBaseSatelliteForm
                    If File.Exists(HomeFormObject.LinkSetupMgmObj.DynSat_RX.DBfilepath) Then
                        SCDataBaseMgm.LoadDB(HomeFormObject.LinkSetupMgmObj.DynSat_RX.DBfilepath)
                    End If
                    SCDataBaseMgm.Show()
                    AddHandler SCDataBaseMgm.CloseEvent, AddressOf CloseWindow
                    SCDataBaseMgm.ID.Text = HomeFormObject.LinkSetupMgmObj.DynSat_RX.ID.Text
                    SCDataBaseMgm.SemiMajorAxis.Text = HomeFormObject.LinkSetupMgmObj.DynSat_RX.SemiMajorAxis.Text
                    SCDataBaseMgm.Eccentricity.Text = HomeFormObject.LinkSetupMgmObj.DynSat_RX.Eccentricity.Text
                    SCDataBaseMgm.MeanAnomaly.Text = HomeFormObject.LinkSetupMgmObj.DynSat_RX.MeanAnomaly.Text
                    SCDataBaseMgm.Inclination.Text = HomeFormObject.LinkSetupMgmObj.DynSat_RX.Inclination.Text
                    SCDataBaseMgm.RightAscension.Text = HomeFormObject.LinkSetupMgmObj.DynSat_RX.RightAscension.Text
                    SCDataBaseMgm.PerigeeArgument.Text = HomeFormObject.LinkSetupMgmObj.DynSat_RX.PerigeeArgument.Text

                    SCDataBaseMgm.UpdateDynPars("Apogee")
                    SCDataBaseMgm.UpdateDynPars("Perigee")
                    SCDataBaseMgm.UpdateDynPars("TrueAnomaly")
                    SCDataBaseMgm.UpdateDynPars("RevolutionTime")

                    SCDataBaseMgm.EpochDate.DateTime = HomeFormObject.LinkSetupMgmObj.DynSat_RX.EpochDate.DateTime
                    SCDataBaseMgm.EpochTime.Text = HomeFormObject.LinkSetupMgmObj.DynSat_RX.EpochTime.Text
                Else
                    SCDataBaseMgm.Hide()
                    SCDataBaseMgm.Show()
                End If
            Case "TXESDB"
                If ESDataBaseMgm Is Nothing Then
                    ESDataBaseMgm = New DataBaseEarthStationForm
                    If File.Exists(HomeFormObject.LinkSetupMgmObj.DynES_TX.DBfilepath) Then
                        ESDataBaseMgm.LoadDB(HomeFormObject.LinkSetupMgmObj.DynES_TX.DBfilepath)
                    End If
                    ESDataBaseMgm.Show()
                    AddHandler ESDataBaseMgm.CloseEvent, AddressOf CloseWindow
                    ESDataBaseMgm.ID.Text = HomeFormObject.LinkSetupMgmObj.DynES_TX.ID.Text
                    ESDataBaseMgm.Longitude.Text = HomeFormObject.LinkSetupMgmObj.DynES_TX.Longitude.Text
                    ESDataBaseMgm.Altitude.Text = HomeFormObject.LinkSetupMgmObj.DynES_TX.Altitude.Text
                    ESDataBaseMgm.Latitude.Text = HomeFormObject.LinkSetupMgmObj.DynES_TX.Latitude.Text
                Else
                    ESDataBaseMgm.Hide()
                    ESDataBaseMgm.Show()
                End If
            Case "TXSATDB"
                If SCDataBaseMgm Is Nothing Then
                    SCDataBaseMgm = New DataBaseSatelliteForm
                    If File.Exists(HomeFormObject.LinkSetupMgmObj.DynSat_TX.DBfilepath) Then
                        SCDataBaseMgm.LoadDB(HomeFormObject.LinkSetupMgmObj.DynSat_TX.DBfilepath)
                    End If
                    SCDataBaseMgm.Show()
                    AddHandler SCDataBaseMgm.CloseEvent, AddressOf CloseWindow
                    SCDataBaseMgm.ID.Text = HomeFormObject.LinkSetupMgmObj.DynSat_TX.ID.Text
                    SCDataBaseMgm.SemiMajorAxis.Text = HomeFormObject.LinkSetupMgmObj.DynSat_TX.SemiMajorAxis.Text
                    SCDataBaseMgm.Eccentricity.Text = HomeFormObject.LinkSetupMgmObj.DynSat_TX.Eccentricity.Text
                    SCDataBaseMgm.MeanAnomaly.Text = HomeFormObject.LinkSetupMgmObj.DynSat_TX.MeanAnomaly.Text
                    SCDataBaseMgm.Inclination.Text = HomeFormObject.LinkSetupMgmObj.DynSat_TX.Inclination.Text
                    SCDataBaseMgm.RightAscension.Text = HomeFormObject.LinkSetupMgmObj.DynSat_TX.RightAscension.Text
                    SCDataBaseMgm.PerigeeArgument.Text = HomeFormObject.LinkSetupMgmObj.DynSat_TX.PerigeeArgument.Text

                    SCDataBaseMgm.UpdateDynPars("Apogee")
                    SCDataBaseMgm.UpdateDynPars("Perigee")
                    SCDataBaseMgm.UpdateDynPars("TrueAnomaly")
                    SCDataBaseMgm.UpdateDynPars("RevolutionTime")

                    SCDataBaseMgm.EpochDate.DateTime = HomeFormObject.LinkSetupMgmObj.DynSat_TX.EpochDate.DateTime
                    SCDataBaseMgm.EpochTime.Text = HomeFormObject.LinkSetupMgmObj.DynSat_TX.EpochTime.Text
                Else
                    SCDataBaseMgm.Hide()
                    SCDataBaseMgm.Show()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Compares the home page epoch with the victim epoch stored in DSclean and offers to copy the
    ''' victim's into the home page. Dates are compared by their date part only, while times are
    ''' compared as exact strings, so "12:00:00" and "12:00" count as different.
    ''' </summary>
    Private Sub CheckAndAllign()
        Dim EpochDateVictim As Date
        Dim EpochDateConsole As Date = HomeFormObject.EpochDate.DateTime
        Dim EpochTimeVictim As String = ""
        Dim EpochTimeConsole As String = HomeFormObject.EpochTime.Text
        If DSMgmModule.GetVictimDateAndTime(DSclean, EpochDateVictim, EpochTimeVictim) Then
            If (Date.Compare(EpochDateConsole.Date, EpochDateVictim.Date) <> 0) Or (EpochTimeVictim <> EpochTimeConsole) Then
                Dim message As String = ""
                message = "Victim reference epoch:    " & EpochDateVictim.Date.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture) & " " & EpochTimeVictim
                message = message & vbCrLf & "Simulation starting epoch: " & EpochDateConsole.Date.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture) & " " & EpochTimeConsole
                message = message & vbCrLf & vbCrLf & "Do you want to allign them?"
                Dim msgs As MsgPopUp2btn
                msgs = New MsgPopUp2btn(message)
                msgs.ShowDialog()
                ' Only Yes changes the home page. Both Yes and Cancel dispose the popup.
                If msgs.DialogResult = DialogResult.Yes Then
                    HomeFormObject.EpochDate.DateTime = EpochDateVictim
                    HomeFormObject.EpochTime.Text = EpochTimeVictim
                    msgs.Dispose()
                End If
                If msgs.DialogResult = DialogResult.Cancel Then
                    msgs.Dispose()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Estimates memory from the data storage selections, the interferer and subset counts, and the
    ''' number of time points, and returns False when the estimate exceeds 8000. For example: 3
    ''' interferers, 2 subsets, 4 selected flags, single-link metrics unchecked, duration 1, step
    ''' 10. Then NPoints is 8640, output is 24*8640*4/1e6 ≈ 0.83, shared is 3*5*8640*4/1e6 ≈ 0.52,
    ''' and the result is True.
    ''' </summary>
    Private Function CheckMemoryUsage() As Boolean

        Dim NinterF As Integer = DSgetNumberOfInterferer(DSclean)
        Dim NSubSets As Integer = DSgetNumberOfSubset(DSclean)
        Dim NCurves As Integer
        Dim singleLinkMultiplier As Integer
        Dim NInterfPerSub As Integer
        Dim NPoints As Double
        Dim InputMemory As Double
        Dim OutputMemory As Double

        'assuming that there are 2 RF curves for each link Victim (VT-VR)
        ' and Interferer (IT-IR), for each time stamp (NPoints) there are variables
        'i.e. Interference power for each link (both victim and Interferer) and angles for AP determination
        'Additional angles


        'count the number of curves to be stored                
        NCurves = 0
        ' Counts every True entry across the three rows of five, so it relies on StoreLinkPars
        ' holding those three rows.
        For i As Integer = 0 To 2
            For j = 0 To 4
                If StoreLinkPars(i)(j) Then
                    NCurves = NCurves + 1
                End If
            Next
        Next
        ' Each selected flag counts once per interferer and twice over, so 4 flags with 3
        ' interferers give 24 curves.
        NCurves = NCurves * NinterF * 2        'Output memory for simulation data

        ' including Link specific output

        'Add three variables with number of single link outputs: NinterF
        singleLinkMultiplier = 0
        If HomeFormObject.SingleLinkMetricsBtn.Checked = True Then
            singleLinkMultiplier = NinterF
        End If

        'Add three variables with number of signle link input AP shapes: NinterF -1 (-1 is applied only if NF is not 1) and NSubsets 
        NInterfPerSub = 1
        ' With a single interferer the multiplier is forced to 1 and the per-subset term to 0,
        ' whatever the single-link checkbox says.
        If NinterF = 1 Then
            singleLinkMultiplier = 1
            NInterfPerSub = 0
        End If

        ' A time step parsed as 0 makes this Double division give Infinity, which exceeds the
        ' limit. If the duration is 0 as well, the result is NaN, the comparison is False, and
        ' True is returned.
        NPoints = TextBoxToDouble(HomeFormObject.SimDuration.Text) * 86400 / TextBoxToDouble(HomeFormObject.TimeStep.Text)
        Dim sharedMemory As Double = (NInterfPerSub + singleLinkMultiplier + NSubSets) * 5 * NPoints * 4 / 1000000
        OutputMemory = NCurves * NPoints * 4 / 1000000
        'Now we know thenumber of Victim (VT - VR), Interferers (IT - IR) Pattern files to be loaded and their length
        'Now we evaluate the total momory Usage

        If sharedMemory + OutputMemory > 8000 Then
            'Start warning message and return 0
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Handles the multi-run window's ActionClose: that window is hidden, not disposed, so its
    ''' state is kept for the next MULTIRUN action.
    ''' </summary>
    Private Sub CloseMultiRun()
        MultiRunMgmObj.Hide()
        Me.Show()
    End Sub
End Class
