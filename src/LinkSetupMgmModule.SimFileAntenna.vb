' Carries antenna settings from an existing data row into a newly built row and recognises which
' kind of XML setup file a path holds. NewDS_Antenna copies the pattern name first, then uses that
' name to decide which other parameter columns to copy, so the pattern value controls everything
' after it. The two file checks each load a file into a fresh DataSet and test its name and
' tables, reporting False on any failure.
Partial Module LinkSetupMgmModule

    ''' <summary>
    ''' Every column name is built by putting TXorRX in front of a base name, so "TX" reads and
    ''' writes "TXAntennaPattern", "TXDiameter" and so on. Only the columns used by the chosen
    ''' pattern are copied, and any other columns in Newrow are left as they are. The result is an
    ''' empty string on success or an error message otherwise.
    ''' </summary>
    Private Function NewDS_Antenna(ByVal TXorRX As String, ByVal oldRow As Data.DataRow, ByRef Newrow As Data.DataRow) As String
        Dim msg As String = ""

        ' This copy sits outside the Try, so an error here reaches the caller instead of becoming
        ' a message. The Select below reads the pattern back from Newrow, so the branch is chosen
        ' by the value just stored.
        Newrow.Item(TXorRX & "AntennaPattern") = STRParameterToString(oldRow, TXorRX & "AntennaPattern")

        Try
            ' There is no Case Else, so a pattern name that matches no case copies nothing more.
            ' In that case only the pattern column is set and the empty message is still returned.
            Select Case STRParameterToString(Newrow, TXorRX & "AntennaPattern")

                ' Each pattern in this group needs only diameter, maximum gain and efficiency.
                Case "Parabolic-APP 7 / Annex 6",
                     "Parabolic-APP 8 / Annex 3",
                     "Parabolic-F.699",
                     "Parabolic-APP 7 / Annex 3",
                     "Parabolic-F.699-3dB",
                     "Parabolic-F.1245",
                     "MOD APP 7 / Annex 3",
                     "Parabolic-S.465",
                     "Parabolic-32-25log(phi)",
                     "Parabolic-S.580",
                     "Parabolic-S.1428",
                     "Parabolic-EN302217-38dBi",
                     "Parabolic-EN302217-50dBi",
                     "Parabolic-RS.1813a",
                     "Parabolic-RS.1813p",
                     "Parabolic-Hibleo-2",
                     "Phased Array HAPS",
                     "Phased-Array-Hibleo-2-TG1-9"

                    Newrow.Item(TXorRX & "Diameter") = STRParameterToString(oldRow, TXorRX & "Diameter")
                    Newrow.Item(TXorRX & "GainMaxdB") = STRParameterToString(oldRow, TXorRX & "GainMaxdB")
                    Newrow.Item(TXorRX & "Efficiency") = STRParameterToString(oldRow, TXorRX & "Efficiency")

                ' These patterns need no diameter or efficiency, so maximum gain is the only extra
                ' value carried over.
                Case "RotatingAntenna",
                     "F.1336 Toroidal",
                     "F.1336 low gain directional",
                     "Toroid",
                     "Shaped",
                     "Cardioid",
                     "Automotive-Radar",
                     "Omnidirectional",
                     "Isoflux"

                    Newrow.Item(TXorRX & "GainMaxdB") = STRParameterToString(oldRow, TXorRX & "GainMaxdB")

                ' This is the diameter, gain and efficiency set, plus surface accuracy.
                Case "Parabolic-SA.1811p",
                     "Parabolic-SA.1811a"

                    Newrow.Item(TXorRX & "Diameter") = STRParameterToString(oldRow, TXorRX & "Diameter")
                    Newrow.Item(TXorRX & "GainMaxdB") = STRParameterToString(oldRow, TXorRX & "GainMaxdB")
                    Newrow.Item(TXorRX & "Efficiency") = STRParameterToString(oldRow, TXorRX & "Efficiency")
                    Newrow.Item(TXorRX & "SurfaceAccuracy") = STRParameterToString(oldRow, TXorRX & "SurfaceAccuracy")

                ' This is the diameter, gain and efficiency set, plus the CoefA coefficient.
                Case "Parabolic-A-25log(phi)"
                    Newrow.Item(TXorRX & "Diameter") = STRParameterToString(oldRow, TXorRX & "Diameter")
                    Newrow.Item(TXorRX & "GainMaxdB") = STRParameterToString(oldRow, TXorRX & "GainMaxdB")
                    Newrow.Item(TXorRX & "Efficiency") = STRParameterToString(oldRow, TXorRX & "Efficiency")
                    Newrow.Item(TXorRX & "CoefA") = STRParameterToString(oldRow, TXorRX & "CoefA")

                ' This copies the same six columns as the Parabolic-S.1528 case.
                Case "Parabolic-S.672"
                    Newrow.Item(TXorRX & "Diameter") = STRParameterToString(oldRow, TXorRX & "Diameter")
                    Newrow.Item(TXorRX & "GainMaxdB") = STRParameterToString(oldRow, TXorRX & "GainMaxdB")
                    Newrow.Item(TXorRX & "Efficiency") = STRParameterToString(oldRow, TXorRX & "Efficiency")
                    Newrow.Item(TXorRX & "LN") = STRParameterToString(oldRow, TXorRX & "LN")
                    Newrow.Item(TXorRX & "Z") = STRParameterToString(oldRow, TXorRX & "Z")
                    Newrow.Item(TXorRX & "Pointing") = STRParameterToString(oldRow, TXorRX & "Pointing")

                ' This differs from plain S.672 by copying LF in place of Z.
                Case "Parabolic-S.672 Modified"
                    Newrow.Item(TXorRX & "Diameter") = STRParameterToString(oldRow, TXorRX & "Diameter")
                    Newrow.Item(TXorRX & "GainMaxdB") = STRParameterToString(oldRow, TXorRX & "GainMaxdB")
                    Newrow.Item(TXorRX & "Efficiency") = STRParameterToString(oldRow, TXorRX & "Efficiency")
                    Newrow.Item(TXorRX & "LN") = STRParameterToString(oldRow, TXorRX & "LN")
                    Newrow.Item(TXorRX & "LF") = STRParameterToString(oldRow, TXorRX & "LF")
                    Newrow.Item(TXorRX & "Pointing") = STRParameterToString(oldRow, TXorRX & "Pointing")

                ' This is S.672 without Z or LF, so it copies LN and Pointing only.
                Case "Parabolic-S.672 Annex 1.1"
                    Newrow.Item(TXorRX & "Diameter") = STRParameterToString(oldRow, TXorRX & "Diameter")
                    Newrow.Item(TXorRX & "GainMaxdB") = STRParameterToString(oldRow, TXorRX & "GainMaxdB")
                    Newrow.Item(TXorRX & "Efficiency") = STRParameterToString(oldRow, TXorRX & "Efficiency")
                    Newrow.Item(TXorRX & "LN") = STRParameterToString(oldRow, TXorRX & "LN")
                    Newrow.Item(TXorRX & "Pointing") = STRParameterToString(oldRow, TXorRX & "Pointing")

                Case "Parabolic-S.1528"
                    Newrow.Item(TXorRX & "Diameter") = STRParameterToString(oldRow, TXorRX & "Diameter")
                    Newrow.Item(TXorRX & "GainMaxdB") = STRParameterToString(oldRow, TXorRX & "GainMaxdB")
                    Newrow.Item(TXorRX & "Efficiency") = STRParameterToString(oldRow, TXorRX & "Efficiency")
                    Newrow.Item(TXorRX & "LN") = STRParameterToString(oldRow, TXorRX & "LN")
                    Newrow.Item(TXorRX & "Z") = STRParameterToString(oldRow, TXorRX & "Z")
                    Newrow.Item(TXorRX & "Pointing") = STRParameterToString(oldRow, TXorRX & "Pointing")

                ' This pattern has no diameter or efficiency. Its shape comes from the UserAngle
                ' and UserGain columns, together with maximum gain and its own UDAPointing column.
                Case "User-Design"
                    Newrow.Item(TXorRX & "UserAngle") = STRParameterToString(oldRow, TXorRX & "UserAngle")
                    Newrow.Item(TXorRX & "UserGain") = STRParameterToString(oldRow, TXorRX & "UserGain")
                    Newrow.Item(TXorRX & "GainMaxdB") = STRParameterToString(oldRow, TXorRX & "GainMaxdB")
                    Newrow.Item(TXorRX & "UDAPointing") = STRParameterToString(oldRow, TXorRX & "UDAPointing")

                ' This is the diameter, gain and efficiency set, plus four roll-off and constant
                ' columns.
                Case "Parabolic-special"
                    Newrow.Item(TXorRX & "Diameter") = STRParameterToString(oldRow, TXorRX & "Diameter")
                    Newrow.Item(TXorRX & "GainMaxdB") = STRParameterToString(oldRow, TXorRX & "GainMaxdB")
                    Newrow.Item(TXorRX & "Efficiency") = STRParameterToString(oldRow, TXorRX & "Efficiency")
                    Newrow.Item(TXorRX & "RollOffStart") = STRParameterToString(oldRow, TXorRX & "RollOffStart")
                    Newrow.Item(TXorRX & "RollOffEnd") = STRParameterToString(oldRow, TXorRX & "RollOffEnd")
                    Newrow.Item(TXorRX & "GainConstant") = STRParameterToString(oldRow, TXorRX & "GainConstant")
                    Newrow.Item(TXorRX & "LogConstant") = STRParameterToString(oldRow, TXorRX & "LogConstant")

            End Select

        Catch ex As Exception
            ' Columns copied before the failure stay in Newrow, so the row may be partly filled.
            ' The message names the pattern and the prefix so the caller can see which side
            ' failed.
            msg &= "Error during DS GENERATION: Antenna " & STRParameterToString(Newrow, TXorRX & "AntennaPattern") & " " & TXorRX

        End Try

        ' An empty string means success, so callers can join the results of the TX and RX calls.
        Return msg
    End Function

    ''' <summary>
    ''' Returns True only when the loaded DataSet is named "LinkSetup" and has both the Link and
    ''' GeneralInfo tables. Any exception while loading is swallowed and gives False, so a missing
    ''' or unreadable file counts as "not a link setup file."
    ''' </summary>
    Public Function isLinkSetupFile(filepath As String) As Boolean

        Try

            Dim reader As New DataSet
            ReadXML(reader, filepath)

            If reader.DataSetName = "LinkSetup" And
               reader.Tables.Contains("Link") And
               reader.Tables.Contains("GeneralInfo") Then

                Return True
            End If

        Catch exLoad As Exception
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Works like isLinkSetupFile but expects a DataSet named "Setup" with the GeneralInfo,
    ''' VTVRLink and ITIRLink tables. A file that loads but lacks any one of these tables gives
    ''' False, and so does any exception.
    ''' </summary>
    Public Function isSetFile(filepath As String) As Boolean

        Try

            Dim reader As New DataSet
            ReadXML(reader, filepath)

            If reader.DataSetName = "Setup" And
               reader.Tables.Contains("GeneralInfo") And
               reader.Tables.Contains("VTVRLink") And
               reader.Tables.Contains("ITIRLink") Then

                Return True
            End If

        Catch exLoad As Exception
        End Try

        Return False
    End Function

End Module
