' Exports victim and interferer player positions to a comma-separated text file after the link
' statistics have been collected. WritePositionTimeSeries reads the victim link (VTVRLink) and
' every interferer link from SimulationObj.SystemObj. Ground players (ES, FSS, GSO) are written
' once, as fixed positions. Moving players (satellite, aircraft and similar types) are written as
' one row per recorded step, taken from each link's StatisticObj. Every time-series block takes
' its row count from the victim link's LinkStatus list, so those statistics must be filled before
' the call.
Imports System.IO
Imports System.Net.Sockets.Socket
Imports System.Net.Sockets
Imports DevExpress.XtraCharts
Imports DevExpress.Charts.Model
Imports DevExpress.Data.Helpers
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraCharts.Native
Imports System.Threading.Thread
Partial Public Class SphericalDisplayPost
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Writes a step/count line, then the victim fixed header and positions, then the victim moving
    ''' header and its per-step rows, then the same blocks for the interferers. Coordinates have two
    ''' decimals, and a moving player adds a fourth field with that step's link status. An existing
    ''' file is overwritten.
    ''' </summary>
    Private Sub WritePositionTimeSeries(filename As String)
        Dim link As LinkCls = SimulationObj.SystemObj.VTVRLink
        ' Reassigned for each interferer index in the loops below.
        Dim ITIRLink As LinkCls

        ' Scratch buffer reused for every player; the three coordinates are copied in before
        ' formatting.
        Dim Position(2) As Double
        Dim Status As Integer

        Dim myStream As StreamWriter = New StreamWriter(filename)

        ' "###0.0##" keeps one to three decimals, e.g. 0.5 gives "0.5", 10 gives "10.0" and
        ' 0.12345 gives "0.123"; "#############0" prints the step count as a plain integer.
        myStream.WriteLine(SimulationObj.SimulationStep.ToString("###0.0##", culture_enUS) + "," + SimulationObj.NumberOfStep.ToString("#############0"))

        ' The header gains one comma-separated ID per fixed player, and positionToWrite gets the
        ' matching x,y,z triple in the same order.
        Dim stringToWrite As String = "VICTIM ES/GSO"
        Dim positionToWrite As String = ""

        ' A receiver of type ES, FSS or GSO is written once from its current Position.
        ' "######0.00" rounds to two decimals with at least one integer digit, e.g. 6378.137 gives
        ' "6378.14" and 0.5 gives "0.50".
        If link.Receiver.PlayerType = "ES" Or
            link.Receiver.PlayerType = "FSS" Or
            link.Receiver.PlayerType = "GSO" Then

            Position(0) = link.Receiver.Position(0)
            Position(1) = link.Receiver.Position(1)
            Position(2) = link.Receiver.Position(2)

            stringToWrite = stringToWrite + "," + link.Receiver.PlayerID
            positionToWrite = positionToWrite + Position(0).ToString("######0.00", culture_enUS) + "," +
                                            Position(1).ToString("######0.00", culture_enUS) + "," +
                                            Position(2).ToString("######0.00", culture_enUS)

        End If

        ' A transmitter counts as fixed only for ES or GSO. The comma guard below stops the line
        ' from starting with a comma when the receiver added nothing.
        If link.Transmitter.PlayerType = "ES" Or
            link.Transmitter.PlayerType = "GSO" Then

            Position(0) = link.Transmitter.Position(0)
            Position(1) = link.Transmitter.Position(1)
            Position(2) = link.Transmitter.Position(2)

            stringToWrite = stringToWrite + "," + link.Transmitter.PlayerID
            If positionToWrite <> "" Then positionToWrite = positionToWrite + ","
            positionToWrite = positionToWrite + Position(0).ToString("######0.00", culture_enUS) + "," +
                                            Position(1).ToString("######0.00", culture_enUS) + "," +
                                            Position(2).ToString("######0.00", culture_enUS)
        End If

        myStream.WriteLine(stringToWrite)
        myStream.WriteLine(positionToWrite)

        ' Header for moving victim players. The receiver is listed first and the transmitter
        ' second, which matches the field order of the per-step rows below.
        stringToWrite = "VICTIM SATELLITE"

        Select Case link.Receiver.PlayerType
            Case "SAT", "PS", "EXT", "AIRPLANE", "AIRBORNE"
                stringToWrite = stringToWrite + "," + link.Receiver.PlayerID
        End Select

        ' The transmitter is listed only on a two-way link, and only when it is SAT or EXT.
        If link.isOneWay = False Then
            Select Case link.Transmitter.PlayerType
                                           Case "SAT", "EXT"
                                               stringToWrite = stringToWrite + "," + link.Transmitter.PlayerID
                                       End Select
        End If

        myStream.WriteLine(stringToWrite)


        ' One row per LinkStatus entry: x,y,z,status for the moving receiver, then for the moving
        ' transmitter. A player whose position list has no entry i is left out of that row. A row
        ' with no moving player is written as an empty line.
        For i As Integer = 0 To link.StatisticObj.LinkStatus.Count - 1


            stringToWrite = ""


            Select Case link.Receiver.PlayerType
                Case "SAT", "PS", "EXT", "AIRPLANE", "AIRBORNE"
                    If link.StatisticObj.PositionAllRX.Count > i Then
                        Position(0) = link.StatisticObj.PositionAllRX(i)(0)
                        Position(1) = link.StatisticObj.PositionAllRX(i)(1)
                        Position(2) = link.StatisticObj.PositionAllRX(i)(2)
                        ' Reads the same object as link through its full path.
                        Status = SimulationObj.SystemObj.VTVRLink.StatisticObj.LinkStatus(i)

                        stringToWrite = stringToWrite + Position(0).ToString("######0.00", culture_enUS) + "," +
                                        Position(1).ToString("######0.00", culture_enUS) + "," +
                                        Position(2).ToString("######0.00", culture_enUS) + "," +
                                        Status.ToString("0")
                    End If
            End Select

            If link.isOneWay = False Then
                Select Case link.Transmitter.PlayerType
                                               Case "SAT", "EXT"
                                                   If link.StatisticObj.PositionAllTX.Count > i Then
                                                       Position(0) = link.StatisticObj.PositionAllTX(i)(0)
                                                       Position(1) = link.StatisticObj.PositionAllTX(i)(1)
                                                       Position(2) = link.StatisticObj.PositionAllTX(i)(2)

                                                       Status = SimulationObj.SystemObj.VTVRLink.StatisticObj.LinkStatus(i)

                                                       ' Prevents a leading comma when the receiver added
                                                       ' no fields to this row.
                                                       If stringToWrite <> "" Then stringToWrite = stringToWrite + ","
                                                       stringToWrite = stringToWrite + Position(0).ToString("######0.00", culture_enUS) + "," +
                                                       Position(1).ToString("######0.00", culture_enUS) + "," +
                                                       Position(2).ToString("######0.00", culture_enUS) + "," +
                                                       Status.ToString("0")


                                                   End If
                                           End Select
            End If

            myStream.WriteLine(stringToWrite)
        Next


        ' For each interferer in index order, an ES/GSO transmitter adds an ID and a triple. On
        ' two-way links, an ES/GSO receiver does the same. FSS is not checked here.
        stringToWrite = "INTERFERER ES/GSO"
        positionToWrite = ""

        For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1

            ITIRLink = SimulationObj.SystemObj.ITIRLink(i)

            If ITIRLink.Transmitter.PlayerType = "ES" Or
                ITIRLink.Transmitter.PlayerType = "GSO" Then

                Position(0) = ITIRLink.Transmitter.Position(0)
                Position(1) = ITIRLink.Transmitter.Position(1)
                Position(2) = ITIRLink.Transmitter.Position(2)


                stringToWrite = stringToWrite + "," + ITIRLink.Transmitter.PlayerID
                If positionToWrite <> "" Then positionToWrite = positionToWrite + ","
                positionToWrite = positionToWrite + Position(0).ToString("######0.00", culture_enUS) + "," +
                                                Position(1).ToString("######0.00", culture_enUS) + "," +
                                                Position(2).ToString("######0.00", culture_enUS)


            End If

            If ITIRLink.isOneWay = False Then
                If ITIRLink.Receiver.PlayerType = "ES" Or
                    ITIRLink.Receiver.PlayerType = "GSO" Then
                    Position(0) = ITIRLink.Receiver.Position(0)
                    Position(1) = ITIRLink.Receiver.Position(1)
                    Position(2) = ITIRLink.Receiver.Position(2)

                    stringToWrite = stringToWrite + "," + ITIRLink.Receiver.PlayerID

                    If positionToWrite <> "" Then positionToWrite = positionToWrite + ","
                    positionToWrite = positionToWrite + Position(0).ToString("######0.00", culture_enUS) + "," +
                                                Position(1).ToString("######0.00", culture_enUS) + "," +
                                                Position(2).ToString("######0.00", culture_enUS)

                End If
            End If

        Next

        ' Both lines are written even when no interferer is fixed: the bare label and an empty
        ' line.
        myStream.WriteLine(stringToWrite)
        myStream.WriteLine(positionToWrite)

        ' Moving interferer players are a SAT, EESS or EXT transmitter, plus a SAT or EXT receiver
        ' on two-way links. The header order matches the row fields below.
        stringToWrite = "INTERFERER SATELLITES"

        For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1

            ITIRLink = SimulationObj.SystemObj.ITIRLink(i)

            Select Case ITIRLink.Transmitter.PlayerType
                Case "SAT", "EESS", "EXT"
                    stringToWrite = stringToWrite + "," + ITIRLink.Transmitter.PlayerID
            End Select

            If ITIRLink.isOneWay = False Then
                Select Case ITIRLink.Receiver.PlayerType
                    Case "SAT", "EXT"
                        stringToWrite = stringToWrite + "," + ITIRLink.Receiver.PlayerID
                End Select
            End If

        Next

        myStream.WriteLine(stringToWrite)

        ' The row count comes from the victim link, so this block has as many rows as the victim
        ' block. Each interferer adds its own position and its own LinkStatus value for step j,
        ' but only when its position list has an entry j.
        For j As Integer = 0 To link.StatisticObj.LinkStatus.Count - 1


            stringToWrite = ""

            ' Within a row, the interferers appear in the same index order as the header IDs.
            For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1

                ITIRLink = SimulationObj.SystemObj.ITIRLink(i)

                Select Case ITIRLink.Transmitter.PlayerType
                    Case "SAT", "EESS", "EXT"
                        If ITIRLink.StatisticObj.PositionAllTX.Count > j Then
                            Position(0) = ITIRLink.StatisticObj.PositionAllTX(j)(0)
                            Position(1) = ITIRLink.StatisticObj.PositionAllTX(j)(1)
                            Position(2) = ITIRLink.StatisticObj.PositionAllTX(j)(2)
                            Status = ITIRLink.StatisticObj.LinkStatus(j)
                            If stringToWrite <> "" Then stringToWrite = stringToWrite + ","
                            stringToWrite = stringToWrite + Position(0).ToString("######0.00", culture_enUS) + "," +
                                    Position(1).ToString("######0.00", culture_enUS) + "," +
                                    Position(2).ToString("######0.00", culture_enUS) + "," +
                                    Status.ToString("0")
                        End If
                End Select

                If ITIRLink.isOneWay = False Then
                    Select Case ITIRLink.Receiver.PlayerType
                        Case "SAT", "EXT"
                            If ITIRLink.StatisticObj.PositionAllRX.Count > j Then
                                Position(0) = ITIRLink.StatisticObj.PositionAllRX(j)(0)
                                Position(1) = ITIRLink.StatisticObj.PositionAllRX(j)(1)
                                Position(2) = ITIRLink.StatisticObj.PositionAllRX(j)(2)
                                Status = ITIRLink.StatisticObj.LinkStatus(j)
                                If stringToWrite <> "" Then stringToWrite = stringToWrite + ","
                                stringToWrite = stringToWrite + Position(0).ToString("######0.00", culture_enUS) + "," +
                                    Position(1).ToString("######0.00", culture_enUS) + "," +
                                    Position(2).ToString("######0.00", culture_enUS) + "," +
                                     Status.ToString("0")
                            End If
                    End Select
                End If
            Next

            myStream.WriteLine(stringToWrite)

        Next

        ' Closing flushes the buffered lines to the file.
        myStream.Close()


    End Sub

    ''' <summary>
    ''' Handler signatures that pass a single name string: a window name here, an interaction name
    ''' below.
    ''' </summary>
    Public Delegate Sub CloseEventEventHandler(windoname As String)
    Public Delegate Sub InteractionEventHandler(interactionName As String)

End Class
