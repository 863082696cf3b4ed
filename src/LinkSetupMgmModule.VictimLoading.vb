' Loads a saved victim link from an XML file into the link-setup form and its antenna sub-forms.
' LoadVictim reads the file into a DataSet and takes the first row of the GeneralInfo and VTVRLink
' tables. It sets the player types and flags, then pushes those rows into the form through a fixed
' series of DStoUILink_* calls, including DStoUILink_Antenna once for the receiver and once for
' the transmitter. DStoUILink_Antenna chooses which columns to read from the stored pattern name
' and builds every column name from the "RX" or "TX" prefix. An antenna error is logged in
' ErrorDSMgm and loading goes on, while any failure caught in LoadVictim shows a load warning.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraCharts
Imports DevExpress.XtraLayout
Imports DevExpress.XtraPrinting
Imports System.Data
Imports System.Windows.Forms
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraRichEdit.Extensions

Partial Module LinkSetupMgmModule
    ''' <summary>
    ''' Every column name is the prefix joined to a field name, so TXorRX = "RX" reads "RXDiameter",
    ''' "RXGainMaxdB" and so on. A pattern name that matches no case only sets AntennaType, fills no
    ''' fields, and still reaches RefreshView.
    ''' </summary>
    Private Sub DStoUILink_Antenna(ByRef AntennaForm As AntennaSubForm, ByVal TXorRX As String, ByVal row As System.Data.DataRow)
        Try

            AntennaForm.AntennaType.SelectedItem = DSMgmModule.STRParameterToString(row, TXorRX & "AntennaPattern")


            Select Case DSMgmModule.STRParameterToString(row, TXorRX & "AntennaPattern")

                ' Every pattern listed here fills exactly diameter, efficiency and max gain. A new
                ' pattern that needs more fields must get its own case rather than be added to
                ' this list.
                Case "Parabolic-APP 7 / Annex 6", "Parabolic-APP 8 / Annex 3", "Parabolic-F.699", "Parabolic-APP 7 / Annex 3", "Parabolic-F.699-3dB", "Parabolic-F.1245", "MOD APP 7 / Annex 3", "Parabolic-S.465", "Parabolic-32-25log(phi)", "Parabolic-S.580", "Parabolic-S.1428", "Parabolic-EN302217-38dBi", "Parabolic-EN302217-50dBi", "Parabolic-RS.1813a", "Parabolic-RS.1813p", "Parabolic-Hibleo-2", "Phased Array HAPS", "Phased-Array-Hibleo-2-TG1-9"
                    'seters parabolici
                    'ANNEX[57], F.1245, ... , HIBLEO-2, APP7-ANNEX-6 non hanno parametri specifici a parte il gain
                    'quindi basta aprire il form e assegnare i parametri
                    AntennaForm.Diameter.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.Efficiency.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.MaxGain.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "GainMaxdB")

                Case "Parabolic-A-25log(phi)"
                    AntennaForm.Diameter.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.Efficiency.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.MaxGain.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "GainMaxdB")
                    ' Same as the group above plus the A coefficient, read from the CoefA column.
                    AntennaForm.ACoefficient.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "CoefA")

                ' Gain-only patterns, so the diameter and efficiency controls keep whatever text
                ' they held before.
                Case "RotatingAntenna", "F.1336 Toroidal", "F.1336 low gain directional", "Toroid", "Shaped", "Cardioid", "Automotive-Radar", "Omnidirectional", "Isoflux"
                    AntennaForm.MaxGain.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "GainMaxdB")

                Case "Parabolic-SA.1811p", "Parabolic-SA.1811a"
                    AntennaForm.Diameter.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.Efficiency.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.MaxGain.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "GainMaxdB")
                    ' Adds surface accuracy to the usual three parabolic fields.
                    AntennaForm.SurfaceAccuracy.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "SurfaceAccuracy")


                Case "Parabolic-S.672"
                    AntennaForm.Diameter.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.Efficiency.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.MaxGain.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "GainMaxdB")


                    ' A row stores either 672-suffixed columns (LN672, 672Pointing, Z672) or the
                    ' plain LN, Pointing and Z columns. The presence of the prefixed LN672 column,
                    ' for example "TXLN672", decides which set is read.
                    If row.Table.Columns.Contains(TXorRX & "LN672") Then
                        ' The level is matched as formatted text, so "-20" selects index 0 and
                        ' "-25" selects index 1. Any other value, including a number formatted
                        ' differently such as "-20.0", leaves LNCombo unchanged.
                        If DSMgmModule.DBLParameterToString(row, TXorRX & "LN672") = "-20" Then
                            AntennaForm.LNCombo.SelectedIndex = 0
                        End If
                        If DSMgmModule.DBLParameterToString(row, TXorRX & "LN672") = "-25" Then
                            AntennaForm.LNCombo.SelectedIndex = 1
                        End If
                        ' Pointing is passed to the form as the raw stored string.
                        AntennaForm.SetPointing(DSMgmModule.STRParameterToString(row, TXorRX & "672Pointing"))
                        AntennaForm.Z.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Z672")
                    Else
                        If DSMgmModule.DBLParameterToString(row, TXorRX & "LN") = "-20" Then
                            AntennaForm.LNCombo.SelectedIndex = 0
                        End If
                        If DSMgmModule.DBLParameterToString(row, TXorRX & "LN") = "-25" Then
                            AntennaForm.LNCombo.SelectedIndex = 1
                        End If
                        AntennaForm.SetPointing(DSMgmModule.STRParameterToString(row, TXorRX & "Pointing"))
                        AntennaForm.Z.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Z")
                    End If


                ' Unlike plain S.672, this variant takes LN and LF as free numeric text instead of
                ' a combo index, and sets no Z field.
                Case "Parabolic-S.672 Modified"
                    AntennaForm.Diameter.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.Efficiency.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.MaxGain.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "GainMaxdB")
                    If row.Table.Columns.Contains(TXorRX & "LN672") Then
                        AntennaForm.LN.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "LN672")
                        AntennaForm.LF.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "LF672")
                        AntennaForm.SetPointing(DSMgmModule.STRParameterToString(row, TXorRX & "672Pointing"))
                    Else
                        AntennaForm.LN.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "LN")
                        AntennaForm.LF.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "LF")
                        AntennaForm.SetPointing(DSMgmModule.STRParameterToString(row, TXorRX & "Pointing"))
                    End If


                    'seters parabolici
                Case "Parabolic-S.672 Annex 1.1"
                    ' Annex 1.1 adds a third level, "-30" at index 2, and sets no Z field.
                    AntennaForm.Diameter.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.Efficiency.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.MaxGain.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "GainMaxdB")
                    If row.Table.Columns.Contains(TXorRX & "LN672") Then
                        If DSMgmModule.DBLParameterToString(row, TXorRX & "LN672") = "-20" Then
                            AntennaForm.LNCombo.SelectedIndex = 0
                        End If
                        If DSMgmModule.DBLParameterToString(row, TXorRX & "LN672") = "-25" Then
                            AntennaForm.LNCombo.SelectedIndex = 1
                        End If
                        If DSMgmModule.DBLParameterToString(row, TXorRX & "LN672") = "-30" Then
                            AntennaForm.LNCombo.SelectedIndex = 2
                        End If
                        AntennaForm.SetPointing(DSMgmModule.STRParameterToString(row, TXorRX & "672Pointing"))
                    Else
                        If DSMgmModule.DBLParameterToString(row, TXorRX & "LN") = "-20" Then
                            AntennaForm.LNCombo.SelectedIndex = 0
                        End If
                        If DSMgmModule.DBLParameterToString(row, TXorRX & "LN") = "-25" Then
                            AntennaForm.LNCombo.SelectedIndex = 1
                        End If
                        If DSMgmModule.DBLParameterToString(row, TXorRX & "LN") = "-30" Then
                            AntennaForm.LNCombo.SelectedIndex = 2
                        End If
                        AntennaForm.SetPointing(DSMgmModule.STRParameterToString(row, TXorRX & "Pointing"))
                    End If


                ' S.1528 reads only the plain LN, Z and Pointing columns, with no 672 variant. Its
                ' combo starts at "-15", so the indexes shift: "-20" is index 1 here but index 0
                ' for S.672, and "-30" is index 3.
                Case "Parabolic-S.1528"
                    AntennaForm.Diameter.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.Efficiency.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.MaxGain.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "GainMaxdB")
                    If DSMgmModule.DBLParameterToString(row, TXorRX & "LN") = "-15" Then
                        AntennaForm.LNCombo.SelectedIndex = 0
                    End If
                    If DSMgmModule.DBLParameterToString(row, TXorRX & "LN") = "-20" Then
                        AntennaForm.LNCombo.SelectedIndex = 1
                    End If
                    If DSMgmModule.DBLParameterToString(row, TXorRX & "LN") = "-25" Then
                        AntennaForm.LNCombo.SelectedIndex = 2
                    End If
                    If DSMgmModule.DBLParameterToString(row, TXorRX & "LN") = "-30" Then
                        AntennaForm.LNCombo.SelectedIndex = 3
                    End If
                    AntennaForm.Z.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Z")
                    AntennaForm.SetPointing(DSMgmModule.STRParameterToString(row, TXorRX & "Pointing"))

                Case "User-Design"
                    ' The user-defined angle and gain lists go into the user-design sub-form,
                    ' whose pointing is read from its own UDAPointing column.
                    AntennaForm.UDAformObj.SetAngleGain(DSMgmModule.STRParameterToString(row, TXorRX & "UserAngle"), DSMgmModule.STRParameterToString(row, TXorRX & "UserGain"))
                    AntennaForm.UDAformObj.SetPointing(DSMgmModule.STRParameterToString(row, TXorRX & "UDAPointing"))
                    ' Max gain is derived from the table just loaded, not read from the row, so
                    ' this line must follow SetAngleGain.
                    AntennaForm.MaxGain.Text = AntennaForm.UDAformObj.getMaxgain().ToString
                    ' The sub-form is filled and then hidden, so loading does not leave it on
                    ' screen.
                    AntennaForm.UDAformObj.Hide()
                Case "Parabolic-special"
                    AntennaForm.Diameter.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.Efficiency.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.MaxGain.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "GainMaxdB")
                    ' Diameter and efficiency are written twice from the same columns, once to the
                    ' main form and once to the special sub-form, so the two always agree after
                    ' loading.
                    AntennaForm.SpecialFormObj.Diam.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.SpecialFormObj.Eff.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.SpecialFormObj.RollOffStart.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "RollOffStart")
                    AntennaForm.SpecialFormObj.RollOffEnd.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "RollOffEnd")
                    AntennaForm.SpecialFormObj.GainConstant.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "GainConstant")
                    AntennaForm.SpecialFormObj.LogConstant.Text = DSMgmModule.DBLParameterToString(row, TXorRX & "LogConstant")
                    AntennaForm.SpecialFormObj.Hide()
            End Select
            ' Runs for every pattern, including ones that matched no case, so the form redraws
            ' with whatever fields were set.
            AntennaForm.RefreshView()
        Catch ex As Exception
            ' The message names the pattern and the prefix. The exception is not rethrown, so
            ' LoadVictim goes on to the other antenna and the remaining updates.
            ErrorDSMgm.Add("Error on UI updating: Antenna " & DSMgmModule.STRParameterToString(row, TXorRX & "AntennaPattern") & " " & TXorRX)

        End Try
    End Sub
    ''' <summary>
    ''' Fills an existing form rather than creating one. The order of steps matters: player types
    ''' and flags are set before the field loaders run, and the mode updates run only after every
    ''' field is filled.
    ''' </summary>
    Public Sub LoadVictim(FilePath As String, ByRef LinkSetupObj As LinkSetupMgmForm)
        Try
            Dim dataset As New DataSet
            ' ReadXML fills the DataSet from the file, and the rest of the method reads only that
            ' DataSet.
            ReadXML(dataset, FilePath)
            ' Only the first row of each table is used. A missing table or an empty one throws
            ' here and ends in the load warning.
            Dim General As DataRow = dataset.Tables("GeneralInfo").Rows(0)
            Dim VTVR As DataRow = dataset.Tables("VTVRLink").Rows(0)
            ' Arguments go receiver first, then transmitter, matching the order setPlayers
            ' expects.
            LinkSetupObj.setPlayers(DSMgmModule.STRParameterToString(VTVR, "RXPlayerType"), DSMgmModule.STRParameterToString(VTVR, "TXPlayerType"))
            LinkSetupObj.CompleteLink = True
            ' The form's TXRXIFIC flag is read from the RXIFIC column.
            LinkSetupObj.TXRXIFIC = DSMgmModule.STRParameterToBOOLEAN(VTVR, "RXIFIC")

            ' General info comes from both rows, and the dynamic and victim parameters come from
            ' the VTVRLink row.
            DStoUILink_GeneralInfo(General, VTVR, LinkSetupObj)
            DStoUILink_RXDynamic(LinkSetupObj, VTVR)
            DStoUILink_TXDynamic(LinkSetupObj, VTVR)
            DStoUILink_VictimPars(LinkSetupObj, VTVR)
            ' Receiver antenna first, then transmitter, each from the same row but with a
            ' different column prefix.
            DStoUILink_Antenna(LinkSetupObj.AntennaPars_RX, "RX", VTVR)
            DStoUILink_Antenna(LinkSetupObj.AntennaPars_TX, "TX", VTVR)
            ' These updates run after all fields are set, so they see the loaded values rather
            ' than the previous ones.
            LinkSetupObj.UpdatePlayerType()
            LinkSetupObj.UpdateStructureMode()

            ' Resets the time-frame criterion with "ALL" once everything else has loaded.
            LinkSetupObj.TimeFrameCriteriaObj.UpdateCriterion("ALL")
        Catch ex As Exception
            ' Steps that ran before the failure are not undone, so the form can be left partly
            ' filled.
            ShowSetfileLoadWarning()
        End Try
    End Sub
End Module
