' Manages a list of interferer cases shown as cards in a grid. Each case pairs a transmitter
' player type with a receiver player type. Two datasets, working and clean, are kept in step with
' a local table bound to the card view: UItoDSModule copies the sub-form panels into the datasets,
' and DStoUIModule loads them back. The top buttons switch each half between a tile menu for
' picking a player type and the matching sub-form, and RefreshUIView reconciles the two types and
' redraws panels, buttons and layout. The flags DStoUpdate, NewInterferer and RefreshUI decide
' what a focused-row change does, so they are cleared and restored around every row change made
' from code.
Imports DevExpress.Utils.Extensions
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors


Public Class InterfererForm
    ''' <summary>
    ''' Both menus are the same tile type; only the receiver one is switched to its receiver variant
    ''' in the constructor. The same menu and sub-form instances are reused for every interferer, so
    ''' only the datasets hold per-interferer values.
    ''' </summary>
    Public ITMenuObject As New InterfererMenuTile
    Public IRMenuObject As New InterfererMenuTile
    Public IRMainFormObject As New IRSubForm
    Public ITMainFormObject As New ITSubForm
    ''' <summary>
    ''' The string "NONE" means no type is chosen yet, and that half shows its tile menu instead of
    ''' its sub-form.
    ''' </summary>
    Public ITPlayerType As String = "NONE"
    Public IRPlayerType As String = "NONE"
    ''' <summary>
    ''' True while that half's panel holds the tile menu; the top button click uses it as a toggle.
    ''' </summary>
    Public isTXShowMenu As Boolean = False
    Public isRXShowMenu As Boolean = False
    Public DSworking As DataSet
    Public DSclean As DataSet
    Public NumberOfInterferer As Integer = 0
    ''' <summary>
    ''' Zero-based index shared by the focused card, the table row and the interferer position in
    ''' both datasets.
    ''' </summary>
    Public SelectedInterferer As Integer = 0
    ''' <summary>
    ''' When False, a focused-row change does not copy the panels into the datasets. It is cleared
    ''' while rows are added, deleted or refocused from code, so panels still showing another
    ''' interferer don't overwrite stored data.
    ''' </summary>
    Dim DStoUpdate As Boolean = True
    ''' <summary>
    ''' When True, the next focused-row change treats the row as a new interferer and resets both
    ''' types to "NONE" instead of loading them from the dataset.
    ''' </summary>
    Dim NewInterferer As Boolean = False
    ''' <summary>
    ''' Cleared while the table is rebuilt, so each focus change caused by deleting and re-adding
    ''' rows does not reload the panels from the dataset.
    ''' </summary>
    Dim RefreshUI As Boolean = True
    Public LogFile As String
    Public Event UserInteraction(Action As String)
    ''' <summary>
    ''' Data source of the card grid. Row i summarises interferer i; only the SUBSET column is user
    ''' editable.
    ''' </summary>
    Dim CardViewTable As New DataTable


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        LayoutControl.BestFit()
        IRMenuObject.SetIRMenu()

        ' events for ITSubForm 

        AddHandler ITMainFormObject.ModulationPars.UserInteraction, AddressOf ITUserInteraction 'Symbol Rate update with frequency 
        AddHandler ITMainFormObject.TXPars.UserInteraction, AddressOf ITUserInteraction  ' for TX Power update to IFIC
        AddHandler ITMainFormObject.IficPars.UserInteraction, AddressOf ITUserInteraction  'To change interface to IFIC from STD 
        AddHandler ITMainFormObject.AntennaPars.UserInteraction, AddressOf ITUserInteraction  'To keep same antenna pattern  
        AddHandler ITMainFormObject.UserInteraction, AddressOf ITUserInteraction 'CardView update with TX and RX ID 

        'events for IRSubform
        AddHandler IRMainFormObject.UserInteraction, AddressOf IRUserInteraction 'CardView update with TX and RX ID 
        AddHandler ITMainFormObject.DynES.UserInteraction, AddressOf ITUserInteraction
        AddHandler IRMainFormObject.DynES.UserInteraction, AddressOf IRUserInteraction
        AddHandler ITMainFormObject.DynSat.UserInteraction, AddressOf ITUserInteraction
        AddHandler IRMainFormObject.DynSat.UserInteraction, AddressOf IRUserInteraction

        ' initialisation of the cardView   
        CardViewTable.Columns.Add("SYSTEMS", GetType(String))
        CardViewTable.Columns.Add("TRANSMITTER", GetType(String))
        CardViewTable.Columns.Add("RECEIVER", GetType(String))
        CardViewTable.Columns.Add("FREQUENCY", GetType(String))
        CardViewTable.Columns.Add("SUBSET", GetType(String))

        GridControl.DataSource = CardViewTable
        CardView1.PopulateColumns()

        ' The first four columns are written only from code, so they are locked against editing
        ' and focus; SUBSET is the only cell a user can type in.
        CardView1.Columns(0).OptionsColumn.AllowEdit = False
        CardView1.Columns(1).OptionsColumn.AllowEdit = False
        CardView1.Columns(2).OptionsColumn.AllowEdit = False
        CardView1.Columns(3).OptionsColumn.AllowEdit = False
        CardView1.Columns(4).OptionsColumn.AllowEdit = True
        CardView1.Columns(4).OptionsColumn.ShowCaption = True
        CardView1.Columns(4).AppearanceCell.ForeColor = Color.SlateGray
        CardView1.Columns(0).OptionsColumn.AllowFocus = False
        CardView1.Columns(1).OptionsColumn.AllowFocus = False
        CardView1.Columns(2).OptionsColumn.AllowFocus = False
        CardView1.Columns(3).OptionsColumn.AllowFocus = False
        CardView1.Columns(4).OptionsColumn.AllowFocus = True

    End Sub

    ''' <summary>
    ''' Starts a new file: it adds one card, sets the default pairing, writes the panels into both
    ''' datasets and then rebuilds the cards from the datasets.
    ''' </summary>
    Public Sub NewFile(ByRef dsW_ As DataSet, ByRef dsC_ As DataSet)

        ' Cleared so focus events raised while the first card is added do not copy the panels into
        ' datasets that are not set up yet.
        DStoUpdate = False
        NewInterferer = True
        DSworking = dsW_
        DSclean = dsC_

        CardViewTable.Rows.Add()
        NumberOfInterferer = DSMgmModule.DSgetNumberOfInterferer(DSworking)
        ' Default pairing for a new file is a satellite transmitter with an earth station
        ' receiver.
        ITPlayerType = "SAT"
        IRPlayerType = "ES"
        CardView1.FocusedRowHandle = 0
        SelectedInterferer = 0
        RefreshUIView()
        RefreshSelectedCardFromUI()
        ' The panels are written into both datasets before the rebuild, because AllignTabletoDS
        ' reads the card summaries back from DSclean.
        UItoDSModule.UpdateDS_Interferer(DSworking, DSclean, Me)
        AllignTabletoDS(DSworking, DSclean)
        DStoUpdate = True
        NewInterferer = False

    End Sub

    ''' <summary>
    ''' Rebuilds the whole card table from the datasets when the card count no longer matches the
    ''' interferer count, or when the focused card differs from SelectedInterferer. A rebuild resets
    ''' focus to card 0.
    ''' </summary>
    Private Sub CheckConsistency()
        If DSMgmModule.DSgetNumberOfInterferer(DSworking) <> CardView1.RowCount Then
            AllignTabletoDS(DSworking, DSclean)
        End If

        If SelectedInterferer <> CardView1.FocusedRowHandle Then
            AllignTabletoDS(DSworking, DSclean)
        End If


    End Sub


    ''' <summary>
    ''' Builds the summary for the focused card from the current sub-forms and writes it into that
    ''' table row. The focused row handle is used directly as the table row index, so it must point
    ''' at an existing row.
    ''' </summary>
    Public Sub RefreshSelectedCardFromUI()


        SelectedInterferer = CardView1.FocusedRowHandle
        Dim SelectedRow As DataRow = CardViewTable.Rows(SelectedInterferer)

        Dim Tx_ID As String = ITMainFormObject.GetID()
        Dim Rx_ID As String = IRMainFormObject.GetID
        Dim freq As Double = ITMainFormObject.GetFrequency
        Dim System As String = ""

        ' Example: transmitter "SAT" with receiver "ES" gives "SAT - ES", or "IFIC SAT - ES" when
        ' the transmitter form is in IFIC mode; "FS" gives just "FS". Any other type, such as
        ' "NONE", leaves the system text empty.
        Select Case ITPlayerType

            Case "SAT", "EXT", "ES", "GSO"

                System = ITPlayerType + " - " + IRPlayerType
                If ITMainFormObject.IficFlag = True Then System = "IFIC " + ITPlayerType + " - " + IRPlayerType

            Case "EESS", "HAPS", "MOBILE", "FS"

                System = ITPlayerType


        End Select

        SelectedRow.SetField("SYSTEMS", System)
        SelectedRow.SetField("TRANSMITTER", Trim(Tx_ID))
        SelectedRow.SetField("RECEIVER", Trim(Rx_ID))
        ' For example, 12.5 becomes "12.500 GHz" and 0.25 becomes "0.250 GHz". SUBSET is not
        ' touched here; it comes only from the dataset rebuild or from the user.
        SelectedRow.SetField("FREQUENCY", freq.ToString("##0.000 GHz"))

    End Sub
    ''' <summary>
    ''' Rebuilds every card from DSclean, then focuses card 0 and loads interferer 0 into the
    ''' panels. RefreshUI and DStoUpdate stay cleared until the end, so the row churn neither
    ''' reloads nor saves the panels. With zero interferers the table is left as it is, but focus
    ''' and UI loading still happen.
    ''' </summary>
    Public Sub AllignTabletoDS(ByRef dsW_ As DataSet, ByRef dsC_ As DataSet)

        DStoUpdate = False
        NewInterferer = False
        RefreshUI = False
        DSworking = dsW_
        DSclean = dsC_

        NumberOfInterferer = DSMgmModule.DSgetNumberOfInterferer(DSworking)

        If NumberOfInterferer > 0 Then

            ' Deleting row 0 once per existing row empties the grid, which makes the next loop's
            ' Rows(i) the row just added.
            For i As Integer = 0 To CardView1.DataRowCount - 1
                CardView1.DeleteRow(0)
            Next

            Dim Tx_ID As String = ""
            Dim Rx_ID As String = ""
            Dim System As String = ""
            Dim freq As Double = 0
            Dim Subset As String = ""

            For i = 0 To NumberOfInterferer - 1
                ' The card summaries are read from DSclean, not from DSworking.
                DSMgmModule.DSGetInterfererInfo(DSclean, i, System, Tx_ID, Rx_ID, freq, Subset)

                CardViewTable.Rows.Add()
                CardViewTable.Rows(i).SetField("SYSTEMS", System)
                CardViewTable.Rows(i).SetField("TRANSMITTER", Trim(Tx_ID))
                CardViewTable.Rows(i).SetField("RECEIVER", Trim(Rx_ID))
                CardViewTable.Rows(i).SetField("FREQUENCY", freq.ToString("##0.000 GHz"))
                CardViewTable.Rows(i).SetField("SUBSET", Subset)
            Next

            ' The subset column is shown only when there are more than two interferers: with 3 it
            ' is visible, with 2 it is hidden.
            If NumberOfInterferer > 2 Then
                CardView1.Columns(4).Visible = True
            End If
            If NumberOfInterferer <= 2 Then
                CardView1.Columns(4).Visible = False
            End If

        End If

        RefreshUI = True

        ' Focus is set before RefreshUI is... restored? No: RefreshUI is already True here, so a
        ' real focus change also reloads the panels through the focus handler; the explicit
        ' UpdateUI_Interferer call covers the case where focus was already 0 and no event fires.
        CardView1.FocusedRowHandle = 0
        SelectedInterferer = 0

        ' Update UI 
        DStoUIModule.UpdateUI_Interferer(DSworking, Me, SelectedInterferer)

        DStoUpdate = True

    End Sub

    ''' <summary>
    ''' Saves the current panels first, including the subset ID, so the edits of the card being left
    ''' are not lost. It then appends an interferer to both datasets and a card, and focuses the new
    ''' last card. With NewInterferer set, that focus change resets both types to "NONE", so the new
    ''' card starts at the tile menus.
    ''' </summary>
    Private Sub AddButton_Click(sender As Object, e As EventArgs) Handles AddButton.Click

        ' update DS for SSiD to avoid data loss 
        UItoDSModule.UpdateDS_Interferer(DSworking, DSclean, Me)
        UItoDSModule.UpdateDS_SingleSubsetID(DSworking, DSclean, Me)


        ' Cleared so the focus change to the new card does not write the old panels into the new
        ' interferer's slot.
        DStoUpdate = False
        NewInterferer = True

        ' new interferer added in both set 
        DSMgmModule.DSAddInterferer(DSworking)
        DSMgmModule.DSAddInterferer(DSclean)

        ' new interferer section to be shown 
        CardViewTable.Rows.Add()

        'DB updated: showing group or not
        NumberOfInterferer = DSMgmModule.DSgetNumberOfInterferer(DSworking)
        ' Example: going from 2 to 3 interferers reveals the subset column.
        If NumberOfInterferer > 2 Then
            CardView1.Columns(4).Visible = True
        End If
        If NumberOfInterferer <= 2 Then
            CardView1.Columns(4).Visible = False
        End If
        ' If this rebuilds the table, NewInterferer is cleared and focus goes to card 0. The focus
        ' move below then loads the new interferer from its dataset instead of resetting the
        ' types.
        CheckConsistency()
        ' update allignement with SelectedInterferer
        CardView1.FocusedRowHandle = NumberOfInterferer - 1

        DStoUpdate = True
        NewInterferer = False

        RefreshUIView()
        RefreshSelectedCardFromUI()

    End Sub

    ''' <summary>
    ''' Removal is allowed only while more than one interferer exists, so at least one always
    ''' remains. The same index is removed from both datasets, then the panels are reloaded for the
    ''' interferer now at that index.
    ''' </summary>
    Private Sub RemoveButton_Click(sender As Object, e As EventArgs) Handles RemoveButton.Click


        If NumberOfInterferer > 1 Then

            If SelectedInterferer <> CardView1.FocusedRowHandle Then
                SelectedInterferer = CardView1.FocusedRowHandle
            End If

            ' The dialog shows a one-based number: SelectedInterferer 0 is shown as interferer
            ' number 1.
            Dim Message As New MsgPopUp("Deleting interferer number " + CStr(SelectedInterferer + 1).ToString)
            Message.ShowDialog()
            Dim Answer As DialogResult = Message.DialogResult
            Message.Dispose()
            ' Any answer other than Yes, including closing the popup, cancels the removal.
            If Answer <> DialogResult.Yes Then
                Exit Sub
            End If

            DSMgmModule.DSRemoveInterferer(DSworking, SelectedInterferer)
            DSMgmModule.DSRemoveInterferer(DSclean, SelectedInterferer)
            NumberOfInterferer = DSMgmModule.DSgetNumberOfInterferer(DSworking)
            If NumberOfInterferer > 2 Then
                CardView1.Columns(4).Visible = True
            End If
            If NumberOfInterferer <= 2 Then
                CardView1.Columns(4).Visible = False
            End If

            ' Cleared so the focus change caused by deleting the card does not write the panels,
            ' still showing the removed interferer, into the remaining one.
            DStoUpdate = False
            CardView1.DeleteSelectedRows()
            DStoUIModule.UpdateUI_Interferer(DSworking, Me, SelectedInterferer)
            CheckConsistency()
            DStoUpdate = True
            RefreshSelectedCardFromUI()

        End If

    End Sub

    ''' <summary>
    ''' Runs on every focus move, whether the user clicked or code set the row. The panels are saved
    ''' while SelectedInterferer still holds the previous index, and only then does it move to the
    ''' new row.
    ''' </summary>
    Private Sub CardView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles CardView1.FocusedRowChanged

        If DStoUpdate = True Then  ' pas le premier passage 
            UItoDSModule.UpdateDS_Interferer(DSworking, DSclean, Me)
            UItoDSModule.UpdateDS_SingleSubsetID(DSworking, DSclean, Me)
        End If

        SelectedInterferer = CardView1.FocusedRowHandle

        ' For an existing card the panels are loaded from the dataset, unless a rebuild is in
        ' progress. For a new card the types are reset to "NONE" so both tile menus appear, and
        ' the blank summary is written into the card.
        If NewInterferer = False Then
            If RefreshUI = True Then

                ' update First Form interface 
                DStoUIModule.UpdateUI_Interferer(DSworking, Me, SelectedInterferer)
            End If
        Else
            ' update DS with default before swapping 
            ITPlayerType = "NONE"
            IRPlayerType = "NONE"
            RefreshUIView()
            RefreshSelectedCardFromUI()
            NewInterferer = False

        End If


    End Sub
    ''' <summary>
    ''' Reconciles the receiver type with the transmitter type, pushes both into the menus and
    ''' sub-forms, chooses menu or form for each panel and redraws the buttons. FS, EESS and MOBILE
    ''' force a placeholder receiver, and HAPS forces "HAPS AIRSHIP". Example: after FS the receiver
    ''' is "NONE (FS)"; choosing SAT afterwards turns it back to "NONE", so the receiver menu
    ''' appears.
    ''' </summary>
    Public Sub RefreshUIView()
        ButtonTX.Visible = True
        ButtonRX.Visible = True
        If ITPlayerType = "FS" Then
            IRPlayerType = "NONE (FS)"
        End If
        If ITPlayerType = "EESS" Then
            IRPlayerType = "NONE (EESS)"
        End If
        If ITPlayerType = "MOBILE" Then
            IRPlayerType = "NONE (Mobile)"
        End If
        If ITPlayerType = "HAPS" Then
            IRPlayerType = "HAPS AIRSHIP"
        End If
        If ITPlayerType = "SAT" Or ITPlayerType = "ES" Or ITPlayerType = "EXT" Or ITPlayerType = "GSO" Then
            If IRPlayerType = "NONE (FS)" Then
                IRPlayerType = "NONE"
            End If
            If IRPlayerType = "NONE (EESS)" Then
                IRPlayerType = "NONE"
            End If
            If IRPlayerType = "NONE (Mobile)" Then
                IRPlayerType = "NONE"
            End If
            If IRPlayerType = "HAPS AIRSHIP" Then
                IRPlayerType = "NONE"
            End If
        End If
        ITMenuObject.SetPlayerType(ITPlayerType)
        IRMenuObject.SetPlayerType(IRPlayerType)
        ITMainFormObject.UpdatePlayerForm(ITPlayerType, SelectedInterferer)
        IRMainFormObject.UpdatePlayerForm(IRPlayerType, SelectedInterferer)
        ' Both minimum-range inputs are disabled first, then only the matching one is re-enabled,
        ' and only for a SAT or EXT transmitter paired with an ES receiver.
        ITMainFormObject.EnableDisableMinRange(False, "SAT")
        ITMainFormObject.EnableDisableMinRange(False, "EXT")
        If ITPlayerType = "SAT" And IRPlayerType = "ES" Then
            ITMainFormObject.EnableDisableMinRange(True, "SAT")
        End If
        If ITPlayerType = "EXT" And IRPlayerType = "ES" Then
            ITMainFormObject.EnableDisableMinRange(True, "EXT")
        End If

        If ITPlayerType = "NONE" Then
            MenuShow("TX")
        End If
        If ITPlayerType <> "NONE" Then
            FormShow("TX")

        End If
        ' Placeholders such as "NONE (FS)" differ from "NONE", so for those transmitter types the
        ' receiver panel shows its form rather than the menu.
        If IRPlayerType = "NONE" Then
            MenuShow("RX")
        End If
        If IRPlayerType <> "NONE" Then
            FormShow("RX")
        End If
        ' To keep same frequency between TX and antenna pattern 
        ITMainFormObject.AntennaPars.RefreshView()
        ITMainFormObject.ModulationPars.RefreshView()
        ' Keeps the antenna pattern frequency equal to the transmitter frequency field each time
        ' the view is redrawn.
        ITMainFormObject.AntennaPars.setFrequency(TextBoxToDouble(ITMainFormObject.TXPars.Frequency.Text))

        UpdateTopButton()

    End Sub

    ''' <summary>
    ''' Embeds a form as a child control: TopLevel must be False before a form can be added to
    ''' another control. The size is copied once, and the previous content is removed. Because the
    ''' same instances are re-added, their state survives switching back and forth.
    ''' </summary>
    Private Sub FillPanel(PC As DevExpress.XtraEditors.PanelControl, frm As Form)

        PC.Controls.Clear()

        frm.TopLevel = False
        frm.Visible = True
        frm.Size = PC.Size
        PC.Controls.Add(frm)

    End Sub

    ''' <summary>
    ''' Resets both buttons to neutral colours and the default two-panel, two-button layout, then
    ''' sets text, colours and layout from the types. FS, HAPS and EESS switch to one wide
    ''' transmitter button over two panels, and MOBILE to a single panel. Receiver values such as
    ''' "HAPS AIRSHIP" match no case here, so the receiver text is left as it was.
    ''' </summary>
    Private Sub UpdateTopButton()


        Activate2Panel2Menu()

        ButtonRX.Appearance.BackColor = Color.White
        ButtonRX.AppearanceHovered.BackColor = Color.LightSlateGray
        ButtonRX.Appearance.BorderColor = Color.SlateGray
        ButtonRX.Appearance.ForeColor = Color.SlateGray


        ButtonTX.Appearance.BackColor = Color.White
        ButtonTX.AppearanceHovered.BackColor = Color.LightSlateGray

        ButtonTX.Appearance.BorderColor = Color.SlateGray
        ButtonTX.Appearance.ForeColor = Color.SlateGray

        Select Case IRPlayerType

            Case "SAT"
                ButtonRX.Text = "Interferer Receiver: Satellite"
            Case "GSO"
                ButtonRX.Text = "Interferer Receiver: GSO Satellite"
            Case "EXT"
                ButtonRX.Text = "Interferer Receiver: Spacecraft"
            Case "ES"
                ButtonRX.Text = "Interferer Receiver: Earth Station"
            Case "NONE"
                ButtonRX.Text = "PLEASE CHOOSE INTERFERER RECEIVER"
                ButtonRX.Appearance.BackColor = Color.DarkRed
                ButtonRX.AppearanceHovered.BackColor = Color.Maroon
                ButtonRX.AppearanceHovered.BorderColor = Color.Maroon
                ButtonRX.Appearance.BorderColor = Color.DarkRed
                ButtonRX.Appearance.ForeColor = Color.White
                MenuShow("RX")
        End Select

        ' Any chosen receiver, including the placeholder values, gets the steel blue "chosen"
        ' look.
        If IRPlayerType <> "NONE" Then
            ButtonRX.Appearance.BackColor = Color.SteelBlue
            ButtonRX.Appearance.BorderColor = Color.SteelBlue
            ButtonRX.AppearanceHovered.BackColor = Color.SlateGray
            ButtonRX.AppearanceHovered.BorderColor = Color.SlateGray
            ButtonRX.Appearance.ForeColor = Color.White
        End If


        Select Case ITPlayerType

            Case "SAT"
                ButtonTX.Text = "Interferer Transmitter: Satellite"
            Case "GSO"
                ButtonTX.Text = "Interferer Transmitter: GSO Satellite"
            Case "EXT"
                ButtonTX.Text = "Interferer Transmitter: Spacecraft"
            Case "ES"
                ButtonTX.Text = "Interferer Transmitter: Earth Station"
            Case "FS"
                Activate2Panel1Menu()
                ButtonTX.Text = "Interferer system: FIXED SERVICE"
            Case "MOBILE"
                Activate1Panel1Menu()
                ButtonTX.Text = "Interferer Transmitter: Mobile"
            Case "HAPS"
                Activate2Panel1Menu()
                ButtonTX.Text = "Interferer system: HAPS"
            Case "EESS"
                Activate2Panel1Menu()
                ButtonTX.Text = "Interferer Transmitter: EESS Active Radar"

            Case "NONE"
                ButtonTX.Text = "PLEASE CHOOSE INTERFERER TRANSMITTER"
                ButtonTX.Appearance.BackColor = Color.DarkRed
                ButtonTX.AppearanceHovered.BackColor = Color.Maroon
                ButtonTX.AppearanceHovered.BorderColor = Color.Maroon
                ButtonTX.Appearance.BorderColor = Color.DarkRed
                ButtonTX.Appearance.ForeColor = Color.White
                MenuShow("TX")
        End Select

        If ITPlayerType <> "NONE" Then
            ButtonTX.Appearance.BackColor = Color.SteelBlue
            ButtonTX.Appearance.BorderColor = Color.SteelBlue
            ButtonTX.AppearanceHovered.BackColor = Color.SlateGray
            ButtonTX.AppearanceHovered.BorderColor = Color.SlateGray
            ButtonTX.Appearance.ForeColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Transmitter-only layout: the receiver button and panel are hidden. Fixed widths are applied
    ''' after BestFit, and the 144 and 145 pixel margins around 490 centre the single column.
    ''' </summary>
    Private Sub Activate1Panel1Menu()
        EmptySpaceTopCenter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCISeparator.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        EmptySpaceRight.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIButtonRX.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIButtonTX.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIIRPanel.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIITPanel.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LayoutControl.BestFit()
        LCIITPanel.Width = 490
        LCIButtonTX.Width = 490
        EmptySpaceLeft.Width = 144
        EmptySpaceRight.Width = 145
    End Sub

    ''' <summary>
    ''' Both columns side by side, each with its own button: receiver 280 pixels and transmitter 490
    ''' pixels, with a 10 pixel separator.
    ''' </summary>
    Private Sub Activate2Panel2Menu()
        EmptySpaceTopCenter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCISeparator.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        EmptySpaceRight.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIButtonRX.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIButtonTX.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIIRPanel.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIITPanel.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LayoutControl.BestFit()
        LCISeparator.Width = 10
        EmptySpaceLeft.Width = 7
        LCIIRPanel.Width = 280
        LCIITPanel.Width = 490
        LCIButtonRX.Width = 280
        LCIButtonTX.Width = 490
    End Sub

    ''' <summary>
    ''' Both panels but only the transmitter button; its later width of 780 replaces the 490 set
    ''' just before, so it spans both columns.
    ''' </summary>
    Private Sub Activate2Panel1Menu()
        EmptySpaceTopCenter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCISeparator.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        EmptySpaceRight.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIButtonRX.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIButtonTX.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIIRPanel.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIITPanel.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LayoutControl.BestFit()
        LCIITPanel.Width = 490
        LCIIRPanel.Width = 480
        EmptySpaceLeft.Width = 7
        LCIButtonTX.Width = 490
        LCISeparator.Width = 10
        LCIButtonTX.Width = 780
    End Sub


    ''' <summary>
    ''' Puts the tile menu into the requested panel. When a type is already chosen, the button is
    ''' restyled as a neutral caption, and a second click returns to the form through RefreshUIView.
    ''' </summary>
    Private Sub MenuShow(TXorRX As String)

        If TXorRX = "TX" Then

            If ITPlayerType <> "NONE" Then
                ButtonTX.Text = "INTERFERER TRANSMITTER"
                ButtonTX.Appearance.BackColor = Color.White
                ButtonTX.Appearance.ForeColor = Color.SlateGray
                ButtonTX.Appearance.BorderColor = Color.SlateGray
                ButtonTX.AppearanceHovered.BackColor = Color.SlateGray
                ButtonTX.AppearanceHovered.BorderColor = Color.SlateGray
                ButtonTX.AppearanceHovered.ForeColor = Color.White
            End If

            ' These transmitter types have no separate receiver choice, so picking a new
            ' transmitter switches to the single-panel layout and empties the receiver panel.
            If ITPlayerType = "FS" Or ITPlayerType = "HAPS" Or ITPlayerType = "EESS" Then
                Activate1Panel1Menu()
                PanelControlIR.Controls.Clear()
            End If
            isTXShowMenu = True
            PanelControlIT.Controls.Clear()
            FillPanel(PanelControlIT, ITMenuObject)

        ElseIf TXorRX = "RX" Then
            If IRPlayerType <> "NONE" Then
                ButtonRX.Text = "INTERFERER RECEIVER"
                ButtonRX.Appearance.BackColor = Color.White
                ButtonRX.Appearance.ForeColor = Color.SlateGray
                ButtonRX.Appearance.BorderColor = Color.SlateGray
                ButtonRX.AppearanceHovered.BackColor = Color.SlateGray
                ButtonRX.AppearanceHovered.BorderColor = Color.SlateGray
                ButtonRX.AppearanceHovered.ForeColor = Color.White
            End If

            isRXShowMenu = True
            PanelControlIR.Controls.Clear()
            FillPanel(PanelControlIR, IRMenuObject)

        ElseIf TXorRX = "BOTH" Then

            If ITPlayerType <> "NONE" Then
                ButtonTX.Text = "INTERFERER TRANSMITTER"
                ButtonTX.Appearance.BackColor = Color.White
                ButtonTX.Appearance.ForeColor = Color.SlateGray
                ButtonTX.Appearance.BorderColor = Color.SlateGray
                ButtonTX.AppearanceHovered.BackColor = Color.SlateGray
                ButtonTX.AppearanceHovered.BorderColor = Color.SlateGray
                ButtonTX.AppearanceHovered.ForeColor = Color.White

            End If

            If IRPlayerType <> "NONE" Then
                ButtonRX.Text = "INTERFERER RECEIVER"
                ButtonRX.Appearance.BackColor = Color.White
                ButtonRX.Appearance.ForeColor = Color.SlateGray
                ButtonRX.Appearance.BorderColor = Color.SlateGray
                ButtonRX.AppearanceHovered.BackColor = Color.SlateGray
                ButtonRX.AppearanceHovered.BorderColor = Color.SlateGray
                ButtonRX.AppearanceHovered.ForeColor = Color.White
            End If

            isTXShowMenu = True
            isRXShowMenu = True
            PanelControlIR.Controls.Clear()
            PanelControlIT.Controls.Clear()
            FillPanel(PanelControlIR, IRMenuObject)
            FillPanel(PanelControlIT, ITMenuObject)

        End If

        ' The separator is grey only while both panels show menus; otherwise it is white.
        If isRXShowMenu = True And isTXShowMenu = True Then
            LabelSeparator.BackColor = Color.SlateGray
        Else
            LabelSeparator.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Mirror of MenuShow: puts the sub-form into the requested panel, clears that half's menu flag
    ''' and recolours the separator the same way.
    ''' </summary>
    Private Sub FormShow(TXorRX As String)

        If TXorRX = "TX" Then
            isTXShowMenu = False
            PanelControlIT.Controls.Clear()
            FillPanel(PanelControlIT, ITMainFormObject)
        ElseIf TXorRX = "RX" Then
            isRXShowMenu = False
            PanelControlIR.Controls.Clear()
            FillPanel(PanelControlIR, IRMainFormObject)
        ElseIf TXorRX = "BOTH" Then
            isTXShowMenu = False
            isRXShowMenu = False
            PanelControlIR.Controls.Clear()
            PanelControlIT.Controls.Clear()
            FillPanel(PanelControlIT, ITMainFormObject)
            FillPanel(PanelControlIR, IRMainFormObject)
        End If

        If isRXShowMenu = True And isTXShowMenu = True Then
            LabelSeparator.BackColor = Color.SlateGray
        Else
            LabelSeparator.BackColor = Color.White
        End If

    End Sub


    ''' <summary>
    ''' Compares the types held by the form with those stored in DSworking for the selected
    ''' interferer and shows a message box on any mismatch; it changes nothing.
    ''' </summary>
    Public Sub CheckAllignmentPlayer()
        Dim ITPTString = DSMgmModule.DSGetITPlayerType(DSworking, SelectedInterferer)
        If ITPlayerType <> ITPTString Then
            MsgBox("Inconsistency on ITPlayerType")
        End If
        Dim IRPTString = DSMgmModule.DSGetIRPlayerType(DSworking, SelectedInterferer)
        If IRPlayerType <> IRPTString Then
            MsgBox("Inconsistency on IRPlayerType")
        End If
    End Sub


    ''' <summary>
    ''' Field initialisers run in declaration order, so ITMenuObject already exists when its tile
    ''' control is taken here to receive click events.
    ''' </summary>
    Public WithEvents ITPlayerMenu As DevExpress.XtraEditors.TileControl = ITMenuObject.TileControl1
    ''' <summary>
    ''' The clicked tile's Name becomes the player type, so tile names must match the type strings
    ''' tested throughout this form, such as "SAT" or "HAPS".
    ''' </summary>
    Public Sub ITPlayerChanged(sender As Object, e As TileItemEventArgs) Handles ITPlayerMenu.ItemClick
        ITPlayerType = e.Item.Name
        RefreshUIView()
        RefreshSelectedCardFromUI()
    End Sub


    Public WithEvents IRPlayerMenu As DevExpress.XtraEditors.TileControl = IRMenuObject.TileControl1
    Public Sub IRPlayerChanged(sender As Object, e As TileItemEventArgs) Handles IRPlayerMenu.ItemClick
        IRPlayerType = e.Item.Name
        RefreshUIView()
        RefreshSelectedCardFromUI()
    End Sub

    ''' <summary>
    ''' Toggles between menu and form: while the menu is showing, RefreshUIView shows the form
    ''' again, or the menu if no type is chosen yet.
    ''' </summary>
    Private Sub ButtonRX_Click(sender As Object, e As EventArgs) Handles ButtonRX.Click
        If isRXShowMenu = True Then
            RefreshUIView()
            Exit Sub
        End If
        If isRXShowMenu = False Then
            MenuShow("RX")
            Exit Sub
        End If
    End Sub
    Private Sub ButtonTX_Click(sender As Object, e As EventArgs) Handles ButtonTX.Click
        If isTXShowMenu = True Then
            RefreshUIView()
            Exit Sub
        End If
        If isTXShowMenu = False Then
            MenuShow("TX")
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Dispatches transmitter sub-form actions; unrecognised actions are ignored. Database and SSO
    ''' requests are passed up with an "IT" prefix, so "ESDB" is raised as "ITESDB".
    ''' </summary>
    Private Sub ITUserInteraction(Action As String)

        Select Case Action

            Case "ChangedModulationType", "SymbolRateUpdate"

                ' The symbol rate field is shown by default and hidden only for "Carrier Only" or
                ' "Hybrid Ranging Signal" outside IFIC mode.
                ITMainFormObject.TXPars.LCISymbolRate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                If CStr(ITMainFormObject.ModulationPars.ModulationType.SelectedItem) = "Carrier Only" And ITMainFormObject.IficFlag = False Then
                    ITMainFormObject.TXPars.LCISymbolRate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                End If
                If CStr(ITMainFormObject.ModulationPars.ModulationType.SelectedItem) = "Hybrid Ranging Signal" And ITMainFormObject.IficFlag = False Then
                    ITMainFormObject.TXPars.LCISymbolRate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                End If
                ITMainFormObject.ModulationPars.RefreshView()

            Case "UpdateITPowerDensity" ' power and symbol rate from the power density sub-form

                ITMainFormObject.UpdateIFICPowerDensity()

            Case "UpdateTXPower"
                ITMainFormObject.UpdateIFICPower()

            Case "FrequencyUpdate"

                ' Keeps the antenna pattern frequency in step with the transmitter frequency and
                ' refreshes the frequency shown on the card.
                ITMainFormObject.AntennaPars.setFrequency(TextBoxToDouble(ITMainFormObject.TXPars.Frequency.Text))
                RefreshSelectedCardFromUI()

            Case "gotoIFIC"
                ' The flag is set before SwitchIfic is called, and the card is then relabelled,
                ' gaining or losing its "IFIC " prefix.
                ITMainFormObject.IficFlag = True
                ITMainFormObject.SwitchIfic()
                RefreshSelectedCardFromUI()


            Case "gotoSTD"
                ITMainFormObject.IficFlag = False
                ITMainFormObject.SwitchIfic()
                RefreshSelectedCardFromUI()

            Case "AntennaTypeChange"

                ITMainFormObject.AntennaPars.RefreshView()

            Case "UpdateID"
                RefreshSelectedCardFromUI()

            Case "InterferenceDensity"

                ' Copies the symbol rate and output power computed in the power density sub-form
                ' into the transmitter fields.
                ITMainFormObject.TXPars.SymbolRate.Text = ITMainFormObject.ModulationPars.PowerDensityObj.SymbolRate.Text
                ITMainFormObject.TXPars.TXPower.Text = ITMainFormObject.ModulationPars.PowerDensityObj.PowerLevelOut.Text

            Case "ESDB"

                RaiseEvent UserInteraction("ITESDB")

            Case "SATDB"

                RaiseEvent UserInteraction("ITSATDB")

            Case "SSO"

                RaiseEvent UserInteraction("ITSSO")


        End Select

    End Sub

    ''' <summary>
    ''' Dispatches receiver sub-form actions: ID changes refresh the card, and database and SSO
    ''' requests are raised with an "IR" prefix.
    ''' </summary>
    Private Sub IRUserInteraction(Action As String)

        Select Case Action

            Case "UpdateID"
                RefreshSelectedCardFromUI()

            Case "ESDB"

                RaiseEvent UserInteraction("IRESDB")

            Case "SATDB"

                RaiseEvent UserInteraction("IRSATDB")

            Case "SSO"

                RaiseEvent UserInteraction("IRSSO")
        End Select

    End Sub

    ''' <summary>
    ''' Raises both SSO requests, receiver first and then transmitter.
    ''' </summary>
    Public Sub RefreshMe()
        RaiseEvent UserInteraction("IRSSO")
        RaiseEvent UserInteraction("ITSSO")

    End Sub

    ''' <summary>
    ''' The panels are written into the datasets before the dialog opens, so it works on the latest
    ''' edits. After it closes, the cards are rebuilt from the datasets and focus returns to card 0.
    ''' </summary>
    Private Sub EditButton_Click(sender As Object, e As EventArgs) Handles EditButton.Click

        Dim MultiEdit01 As New MultipleEdit(DSworking, DSclean)
        UItoDSModule.UpdateDS_Interferer(DSworking, DSclean, Me)
        MultiEdit01.ShowDialog()
        MultiEdit01.Dispose()

        AllignTabletoDS(DSworking, DSclean)
    End Sub

End Class
