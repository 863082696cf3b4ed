''' <summary>
''' Reads trajectory files in two layouts, checks them, gives positions to a running simulation, and
''' writes resampled copies. The first layout is a CCSDS OEM ephemeris: metadata, then a META_STOP
''' line, then lines holding a time tag and six numbers. The second is a plain layout of four
''' numbers per line: time in seconds, X, Y and Z. CheckExternalFileFormat uses isOEMfile to pick
''' the OEM or plain checker, and both checkers return the step and record count that the two
''' CheckExternalFile_ functions test. GetExtFilePosition is called once per simulation step with
''' one open reader, and DynamicsCls keeps the bracketing records between calls, so the call at
''' RelativeTime 0 must come first. ExternalConversion writes a denser copy by linear interpolation,
''' cut off after a given number of hours.
''' </summary>
Module ExternalFileHandlerModule
    ''' <summary>
    ''' Parses one plain-layout record into a time in seconds and a position. It returns True only
    ''' when the line splits into exactly four fields.
    ''' </summary>
    Private Function getOLDExtValueLine(line As String, ByRef TimeTag As Double, ByRef X As Double, ByRef Y As Double, ByRef Z As Double) As Boolean
        Dim success As Boolean = False
        ' These are the values callers get back when the line is Nothing, has the wrong field
        ' count, or throws while parsing.
        TimeTag = -99
        X = 0.0
        Y = 0.0
        Z = 0.0
        Try
            If Not (line Is Nothing) Then
                Dim lineList As List(Of String) = getStringList(line, ","c)
                ' Commas are tried first. If that yields a single piece, the line is split again
                ' on spaces, so "10 1.5 2.5 3.5" and "10,1.5,2.5,3.5" both give four fields.
                If lineList.Count = 1 Then lineList = getStringList(line, " "c)
                ' Exactly four fields are needed. A line with a fifth column is rejected, not
                ' truncated.
                If lineList.Count = 4 Then
                    TimeTag = getDBLfromTEXT(lineList.Item(0))
                    X = getDBLfromTEXT(lineList.Item(1))
                    Y = getDBLfromTEXT(lineList.Item(2))
                    Z = getDBLfromTEXT(lineList.Item(3))
                    success = True
                End If
            End If
        Catch ex As Exception

        End Try
        ' An exception lands in the empty Catch with success still False. Any outputs already
        ' assigned before the throw keep their values.
        Return success
    End Function

    ''' <summary>
    ''' Parses one OEM data line into a time tag, a position and a velocity. Fields are split on
    ''' spaces only.
    ''' </summary>
    Private Function getOEMExtValueLine(line As String, ByRef TimeTag As DateTime, ByRef X As Double, ByRef Y As Double, ByRef Z As Double, ByRef Vx As Double, ByRef Vy As Double, ByRef Vz As Double) As Boolean
        Dim success As Boolean = False
        X = 0.0
        Y = 0.0
        Z = 0.0
        Vx = 0.0
        Vy = 0.0
        Vz = 0.0
        Try
            If Not (line Is Nothing) Then
                Dim lineList As List(Of String) = getStringList(line, " "c)
                ' Seven or more tokens mark a data line. Columns after the seventh are ignored.
                If lineList.Count >= 7 Then
                    TimeTag = getOEMTimeTag(lineList.Item(0))
                    X = getDBLfromTEXT(lineList.Item(1))
                    Y = getDBLfromTEXT(lineList.Item(2))
                    Z = getDBLfromTEXT(lineList.Item(3))
                    Vx = getDBLfromTEXT(lineList.Item(4))
                    Vy = getDBLfromTEXT(lineList.Item(5))
                    Vz = getDBLfromTEXT(lineList.Item(6))
                    success = True
                End If
            End If
        Catch ex As Exception

        End Try
        Return success
    End Function

    ''' <summary>
    ''' Same as the overload above but returns only the position. It still needs seven tokens, so it
    ''' recognises data lines exactly as the velocity overload does.
    ''' </summary>
    Private Function getOEMExtValueLine(line As String, ByRef TimeTag As DateTime, ByRef X As Double, ByRef Y As Double, ByRef Z As Double) As Boolean
        Dim success As Boolean = False
        X = 0.0
        Y = 0.0
        Z = 0.0
        Try
            If Not (line Is Nothing) Then
                Dim lineList As List(Of String) = getStringList(line, " "c)
                If lineList.Count >= 7 Then
                    TimeTag = getOEMTimeTag(lineList.Item(0))
                    X = getDBLfromTEXT(lineList.Item(1))
                    Y = getDBLfromTEXT(lineList.Item(2))
                    Z = getDBLfromTEXT(lineList.Item(3))
                    success = True
                End If
            End If
        Catch ex As Exception

        End Try
        Return success
    End Function

    ''' <summary>
    ''' Returns the position for InitialSimulationTime plus RelativeTime seconds, read from an open
    ''' reader. With interpolation on, it keeps a pre/post record pair in DynamicsObj and moves
    ''' forward at most one record per call. With interpolation off, it reads exactly one line per
    ''' call and requires that line's time to match.
    ''' </summary>
    Public Function GetExtFilePosition(ByRef DynamicsObj As DynamicsCls, InitialSimulationTime As Date, RelativeTime As Double, ByRef oread As IO.StreamReader, ByRef X As Double, ByRef Y As Double, ByRef Z As Double) As Boolean
        Dim success As Boolean = True
        Dim OEMDate As DateTime
        Dim TempX As Double
        Dim TempY As Double
        Dim TempZ As Double
        ' This absolute instant is only used in the OEM interpolation branch, which compares it
        ' with the stored OEM time tag.
        Dim absoluteTime As DateTime = InitialSimulationTime.AddSeconds(RelativeTime)
        Dim tempTimetagOLD As Double
        Dim deltaTime As Double

        ' With interpolation the file may be sparser than the simulation step. Without it, the
        ' file must hold one line per simulation step, in order.
        If DynamicsObj.isToInterpolate Then
            If DynamicsObj.isOEM Then
                ' The first call seeds the window from the first two records and returns the first
                ' record's position unchanged. Every later call relies on PreVector, PostVector
                ' and the pre time tag set here.
                If RelativeTime = 0 Then
                    ' getOEMFirstDataLine moves the reader past the header to the first data line.
                    ' The following ReadLine then gets the second record.
                    success = getOEMExtValueLine(getOEMFirstDataLine(oread), DynamicsObj.preTimeTag, TempX, TempY, TempZ)
                    DynamicsObj.PreVector = {TempX, TempY, TempZ}
                    success = getOEMExtValueLine(oread.ReadLine(), DynamicsObj.postTimeTag, TempX, TempY, TempZ)
                    DynamicsObj.PostVector = {TempX, TempY, TempZ}
                    X = DynamicsObj.PreVector(0)
                    Y = DynamicsObj.PreVector(1)
                    Z = DynamicsObj.PreVector(2)
                Else
                    ' DateDiff in seconds counts whole-second boundaries. For example, pre at
                    ' 00:00:00 and absolute 00:01:30 give 90.
                    deltaTime = DateAndTime.DateDiff(DateInterval.Second, DynamicsObj.preTimeTag, absoluteTime)
                    ' The requested time is still inside the current pair. A deltaTime equal to
                    ' ExtTimeStep returns the post record exactly.
                    If deltaTime <= DynamicsObj.ExtTimeStep Then
                        getInterpolation(DynamicsObj.PreVector, DynamicsObj.PostVector, DynamicsObj.ExtTimeStep, deltaTime, X, Y, Z)
                    Else
                        ' The window slides forward by one record: post becomes pre, and the next
                        ' line becomes post. Only one record is consumed per call, so the
                        ' simulation step must not exceed ExtTimeStep, which
                        ' CheckExternalFile_TimeStepDuration checks.
                        DynamicsObj.PreVector(0) = DynamicsObj.PostVector(0)
                        DynamicsObj.PreVector(1) = DynamicsObj.PostVector(1)
                        DynamicsObj.PreVector(2) = DynamicsObj.PostVector(2)
                        ' The pre time tag is moved forward by the nominal step, not read back
                        ' from the file, so this assumes evenly spaced records.
                        DynamicsObj.preTimeTag = DynamicsObj.preTimeTag.AddSeconds(DynamicsObj.ExtTimeStep)
                        ' X, Y and Z first hold the new post record only so it can be copied into
                        ' PostVector. They are then overwritten by the interpolation below.
                        success = getOEMExtValueLine(oread.ReadLine(), DynamicsObj.postTimeTag, X, Y, Z)
                        DynamicsObj.PostVector = {X, Y, Z}
                        ' Worked case with ExtTimeStep 60 and pre at 60 s: a call at 130 s gives
                        ' 70, which is more than 60. After the slide pre is 120 s, so deltaTime is
                        ' 10 and the result is pre + (post − pre) × 10/60.
                        deltaTime = DateAndTime.DateDiff(DateInterval.Second, DynamicsObj.preTimeTag, absoluteTime)
                        getInterpolation(DynamicsObj.PreVector, DynamicsObj.PostVector, DynamicsObj.ExtTimeStep, deltaTime, X, Y, Z)
                    End If
                End If
            Else
                ' Plain layout, same scheme. Time tags are relative seconds held as Doubles, so no
                ' date arithmetic is needed.
                If RelativeTime = 0 Then
                    success = getOLDExtValueLine(oread.ReadLine(), DynamicsObj.preTimeTagD, TempX, TempY, TempZ)
                    DynamicsObj.PreVector = {TempX, TempY, TempZ}
                    success = getOLDExtValueLine(oread.ReadLine(), DynamicsObj.postTimeTagD, TempX, TempY, TempZ)
                    DynamicsObj.PostVector = {TempX, TempY, TempZ}
                    X = DynamicsObj.PreVector(0)
                    Y = DynamicsObj.PreVector(1)
                    Z = DynamicsObj.PreVector(2)
                Else
                    ' Example: preTimeTagD 120 and RelativeTime 150 give deltaTime 30, which is
                    ' interpolated inside a 60 s step.
                    deltaTime = RelativeTime - DynamicsObj.preTimeTagD
                    If deltaTime <= DynamicsObj.ExtTimeStep Then
                        getInterpolation(DynamicsObj.PreVector, DynamicsObj.PostVector, DynamicsObj.ExtTimeStep, deltaTime, X, Y, Z)
                    Else
                        DynamicsObj.PreVector(0) = DynamicsObj.PostVector(0)
                        DynamicsObj.PreVector(1) = DynamicsObj.PostVector(1)
                        DynamicsObj.PreVector(2) = DynamicsObj.PostVector(2)
                        DynamicsObj.preTimeTagD += DynamicsObj.ExtTimeStep
                        success = getOLDExtValueLine(oread.ReadLine(), DynamicsObj.postTimeTagD, X, Y, Z)
                        DynamicsObj.PostVector = {X, Y, Z}
                        deltaTime = RelativeTime - DynamicsObj.preTimeTagD
                        getInterpolation(DynamicsObj.PreVector, DynamicsObj.PostVector, DynamicsObj.ExtTimeStep, deltaTime, X, Y, Z)
                    End If
                End If
            End If
        Else
            ' Direct mode consumes one line per call, so the caller's steps must line up
            ' one-to-one with file records.
            If DynamicsObj.isOEM Then
                ' At end of stream the call returns False, and X, Y and Z keep whatever the caller
                ' passed in.
                If Not oread.Peek = -1 Then
                    If RelativeTime = 0 Then
                        success = getOEMExtValueLine(getOEMFirstDataLine(oread), OEMDate, X, Y, Z)
                    Else
                        success = getOEMExtValueLine(oread.ReadLine(), OEMDate, X, Y, Z)
                    End If


                    ' The record's offset from ReferenceEpoch, in whole seconds, must equal
                    ' RelativeTime. For example, epoch 12:00:00 and a record at 12:00:10 match
                    ' RelativeTime 10. On a mismatch the position is still returned, but the
                    ' result is False.
                    If DateAndTime.DateDiff(DateInterval.Second, DynamicsObj.ReferenceEpoch, OEMDate) <> RelativeTime Then
                        success = False
                    End If
                Else
                    success = False
                End If
            Else
                If Not oread.Peek = -1 Then
                    success = getOLDExtValueLine(oread.ReadLine(), tempTimetagOLD, X, Y, Z)
                    ' The plain time tag must equal RelativeTime exactly, as a Double comparison.
                    If RelativeTime <> tempTimetagOLD Then
                        success = False
                    End If
                Else
                    success = False
                End If
            End If
        End If

        Return success
    End Function

    ''' <summary>
    ''' Straight-line interpolation between two 3-vectors. DeltaTime 0 gives PreVector and DeltaTime
    ''' equal to TimeStep gives PostVector. For example, pre 100, post 160, step 60 and delta 15
    ''' give 115. A zero TimeStep gives infinite or NaN results under floating-point division.
    ''' </summary>
    Public Sub getInterpolation(PreVector As Double(), PostVector As Double(), TimeStep As Double, DeltaTime As Double, ByRef X As Double, ByRef Y As Double, ByRef Z As Double)
        X = (PostVector(0) - PreVector(0)) / TimeStep * DeltaTime + PreVector(0)
        Y = (PostVector(1) - PreVector(1)) / TimeStep * DeltaTime + PreVector(1)
        Z = (PostVector(2) - PreVector(2)) / TimeStep * DeltaTime + PreVector(2)
    End Sub

    ''' <summary>
    ''' Writes newName as a resampled copy of oldName with InterpolationFactor evenly spaced points
    ''' per original interval. Output stops once DurationToConvert hours are covered or the input
    ''' runs out. Nothing is written if the format check fails.
    ''' </summary>
    Public Sub ExternalConversion(ByVal oldName As String, ByVal newName As String, InterpolationFactor As Integer, DurationToConvert As Double)
        Dim done As Boolean = True
        Dim isOEM As Boolean = True
        Dim MsgDesc As String = ""
        Dim EXTStep As Double
        Dim NumberOfDataInOriginalFile As Integer
        Dim OriginalStartDate As Date
        Dim linetoWrite As String = ""
        Dim oread As IO.StreamReader
        Dim owrite As IO.StreamWriter

        Dim header As String
        Dim temptimeTag As DateTime
        Dim tempX, tempy, tempz, tempvx, tempvy, tempvz As Double
        Dim previousTimeTag As DateTime
        Dim previousX, previousY, previousZ, previousVx, previousVy, previousVz As Double
        Dim newTimeTagPrevious As DateTime
        Dim newX, newY, newZ, newVx, newVy, newVz As Double
        Dim postcurrentTimeTag As DateTime
        Dim RelativeTime As Double

        Dim i As Integer

        Dim tempTimeTagOLD As Double
        Dim tempXOLD, tempYOLD, tempZOLD As Double
        Dim newTime As Double


        ' The format check supplies EXTStep and the layout flag that drive the rest of the
        ' conversion.
        If CheckExternalFileFormat(oldName, OriginalStartDate, EXTStep, NumberOfDataInOriginalFile, isOEM, MsgDesc) Then
            oread = New IO.StreamReader(oldName)
            owrite = New IO.StreamWriter(newName)
            If isOEM Then
                'we get the header with the new STOP_TIME and we save it to the file
                header = getOEMHeader(oread, OriginalStartDate.AddHours(DurationToConvert))
                ' The copied header has STOP_TIME replaced by the original start plus
                ' DurationToConvert hours.
                owrite.WriteLine(header)
                oread.Close()
                ' getOEMHeader stops only after reading the first data line, so the reader is
                ' reopened for getOEMFirstDataLine to find that line again.
                oread = New IO.StreamReader(oldName)

                Dim previousLine As String = getOEMFirstDataLine(oread)
                getOEMExtValueLine(previousLine, temptimeTag, tempX, tempy, tempz, tempvx, tempvy, tempvz)
                previousTimeTag = temptimeTag
                previousX = tempX
                previousY = tempy
                previousZ = tempz
                previousVx = tempvx
                previousVy = tempvy
                previousVz = tempvz
                ' The duration cutoff is measured from this first record's time and never moves.
                postcurrentTimeTag = temptimeTag

                ' Each pass reads the next record and emits points from the previous record up to,
                ' but not including, the current one. The current record is emitted as the start
                ' of the next pass.
                While done
                    Dim currentline As String = oread.ReadLine
                    If Not currentline Is Nothing Then
                        getOEMExtValueLine(currentline, temptimeTag, tempX, tempy, tempz, tempvx, tempvy, tempvz)
                        ' Example with factor 4 and EXTStep 60: points fall at 0, 15, 30 and 45 s
                        ' after the previous record, with fractions 0, 0.25, 0.5 and 0.75 of the
                        ' change in each component.
                        For i = 0 To InterpolationFactor - 1
                            ' The time offset comes from the nominal step, not from the gap
                            ' between the two records' own time tags.
                            RelativeTime = EXTStep * i / InterpolationFactor
                            newTimeTagPrevious = previousTimeTag.AddSeconds(RelativeTime)
                            newX = previousX + (tempX - previousX) * i / InterpolationFactor
                            newY = previousY + (tempy - previousY) * i / InterpolationFactor
                            newZ = previousZ + (tempz - previousZ) * i / InterpolationFactor
                            newVx = previousVx + (tempvx - previousVx) * i / InterpolationFactor
                            newVy = previousVy + (tempvy - previousVy) * i / InterpolationFactor
                            newVz = previousVz + (tempvz - previousVz) * i / InterpolationFactor
                            ' Each output line is the OEM time string followed by six fixed-point
                            ' values with seven decimals. culture_enUS keeps '.' as the decimal
                            ' separator, and each line ends with a trailing space.
                            linetoWrite = getOEMTimeTagString(newTimeTagPrevious) + " "
                            linetoWrite += (newX).ToString("#######0.0000000", culture_enUS) + " "
                            linetoWrite += (newY).ToString("#######0.0000000", culture_enUS) + " "
                            linetoWrite += (newZ).ToString("#######0.0000000", culture_enUS) + " "
                            linetoWrite += (newVx).ToString("#######0.0000000", culture_enUS) + " "
                            linetoWrite += (newVy).ToString("#######0.0000000", culture_enUS) + " "
                            linetoWrite += (newVz).ToString("#######0.0000000", culture_enUS) + " "
                            ' Once the cutoff is hit, the rest of the inner loop runs without
                            ' writing.
                            If done Then owrite.WriteLine(linetoWrite)
                            ' The write comes before this check, so the point that first reaches
                            ' the cutoff is written. With a 1 hour duration, the point at 3600 s
                            ' after the first record is the last one output.
                            If DateAndTime.DateDiff(DateInterval.Second, postcurrentTimeTag, newTimeTagPrevious) >= DurationToConvert * 3600 Then
                                done = False
                            End If
                        Next
                        previousTimeTag = temptimeTag
                        previousX = tempX
                        previousY = tempy
                        previousZ = tempz
                        previousVx = tempvx
                        previousVy = tempvy
                        previousVz = tempvz
                    End If
                    ' If the input ends before the cutoff, the final original record is written as
                    ' is. The inner loop never writes a record at its own time, so this line is
                    ' needed to include it.
                    If oread.Peek = -1 And done Then
                        done = False
                        linetoWrite = getOEMTimeTagString(temptimeTag) + " "
                        linetoWrite += (tempX).ToString("#######0.0000000", culture_enUS) + " "
                        linetoWrite += (tempy).ToString("#######0.0000000", culture_enUS) + " "
                        linetoWrite += (tempz).ToString("#######0.0000000", culture_enUS) + " "
                        linetoWrite += (tempvx).ToString("#######0.0000000", culture_enUS) + " "
                        linetoWrite += (tempvy).ToString("#######0.0000000", culture_enUS) + " "
                        linetoWrite += (tempvz).ToString("#######0.0000000", culture_enUS) + " "
                        owrite.WriteLine(linetoWrite)
                    End If
                End While
            Else
                ' The plain layout has no header, so the first line is the first record.
                Dim previousLine As String = oread.ReadLine
                getOLDExtValueLine(previousLine, tempTimeTagOLD, tempXOLD, tempYOLD, tempZOLD)
                Dim PretempTimeTag As Double = tempTimeTagOLD
                Dim PretempX As Double = tempXOLD
                Dim PretempY As Double = tempYOLD
                Dim PretempZ As Double = tempZOLD


                While done
                    Dim currentline As String = oread.ReadLine
                    If Not currentline Is Nothing Then
                        getOLDExtValueLine(currentline, tempTimeTagOLD, tempXOLD, tempYOLD, tempZOLD)
                        For i = 0 To InterpolationFactor - 1
                            ' Here time is interpolated between the two records' own tags, unlike
                            ' the OEM branch, which uses EXTStep.
                            newTime = PretempTimeTag + (tempTimeTagOLD - PretempTimeTag) * i / InterpolationFactor
                            newX = PretempX + (tempXOLD - PretempX) * i / InterpolationFactor
                            newY = PretempY + (tempYOLD - PretempY) * i / InterpolationFactor
                            newZ = PretempZ + (tempZOLD - PretempZ) * i / InterpolationFactor
                            ' Time is written with at most one decimal, e.g. 7.5 or 60.
                            linetoWrite = (newTime).ToString("########0.#", culture_enUS) + " "
                            linetoWrite += (newX).ToString("#######0.0000000", culture_enUS) + " "
                            linetoWrite += (newY).ToString("#######0.0000000", culture_enUS) + " "
                            linetoWrite += (newZ).ToString("#######0.0000000", culture_enUS) + " "
                            If done Then owrite.WriteLine(linetoWrite)
                            ' The time tag here is compared in hours as an absolute value, not as
                            ' an offset from the first record. A 2 hour duration stops at tag
                            ' 7200.
                            If newTime / 3600 >= DurationToConvert Then
                                done = False
                            End If
                        Next
                        PretempTimeTag = tempTimeTagOLD
                        PretempX = tempXOLD
                        PretempY = tempYOLD
                        PretempZ = tempZOLD
                    End If
                    ' As in the OEM branch, the last input record is written when the file ends
                    ' before the cutoff.
                    If oread.Peek = -1 And done Then
                        done = False
                        linetoWrite = tempTimeTagOLD.ToString("########0.#", culture_enUS) + " "
                        linetoWrite += (tempXOLD).ToString("#######0.0000000", culture_enUS) + " "
                        linetoWrite += (tempYOLD).ToString("#######0.0000000", culture_enUS) + " "
                        linetoWrite += (tempZOLD).ToString("#######0.0000000", culture_enUS) + " "
                        owrite.WriteLine(linetoWrite)
                    End If
                End While
            End If
            ' Both streams are closed only here, on the path where the format check passed.
            oread.Close()
            owrite.Close()
        End If

    End Sub

    ''' <summary>
    ''' Replaces the text after the last '.' with ExtToCheck, or appends "." plus ExtToCheck if
    ''' there is no dot. For example, "out.txt" becomes "out.oem" and "run.v2.txt" becomes
    ''' "run.v2.oem". The comparison is case-sensitive, so "OEM" differs from "oem".
    ''' </summary>
    Public Sub FixExtension(ByRef filename As String, ExtToCheck As String)
        Dim filenamePartSplit As String()
        filenamePartSplit = filename.Split(".".ToCharArray())
        Dim fixedName As String = ""
        If filenamePartSplit.Count > 1 Then
            If Not filenamePartSplit(filenamePartSplit.Count - 1) = ExtToCheck Then
                ' Rebuilds every part except the last, each followed by a dot, so the stem keeps
                ' any inner dots.
                For i = 0 To filenamePartSplit.Count - 2
                    fixedName += filenamePartSplit(i) + "."
                Next
                fixedName = Trim(fixedName) + ExtToCheck
                filename = fixedName
            End If
        Else
            filename = Trim(filename) + "." + ExtToCheck
        End If
    End Sub

    ''' <summary>
    ''' Check if the external File has consistent step and duration compared to the values passed. steo/duration are the one of the simualtion
    ''' </summary>
    ''' <param name="filename"></param>
    ''' <param name="timeStepToCheck"></param>
    ''' <param name="DurationToCheck"></param>
    ''' <param name="TimeStepExt"></param>
    ''' <param name="DurationExt"></param>
    ''' <returns></returns>
    Public Function CheckExternalFile_TimeStepDuration(ByRef filename As String, timeStepToCheck As Double, DurationToCheck As Double, ByRef TimeStepExt As Double, ByRef DurationExt As Double) As Boolean
        ' The part after the last backslash is used only to name the file in the warning text.
        Dim filenamePartSplit As String() = filename.Split("\".ToCharArray())
        Dim shortFilename = filenamePartSplit(filenamePartSplit.Count - 1)

        Dim NumberOfLine As Integer
        Dim success As Boolean = True
        Dim FirstTimeTag As Boolean
        Dim MsgError As String = ""
        Dim startDateExt As Date
        ' Returns False without a popup when the format check itself fails.
        If CheckExternalFileFormat(filename, startDateExt, TimeStepExt, NumberOfLine, FirstTimeTag, MsgError) Then
            ' The external step must be at least the simulation step, because interpolated reading
            ' advances only one record per simulation step.
            If TimeStepExt < timeStepToCheck Then
                MsgError += "Simulation Time Step > External File Time Step" + vbNewLine
                success = False
            End If
            ' Duration is in days: (records − 1) × step / 86400. For example, 1441 records at 60 s
            ' give exactly 1 day, so DurationToCheck is expected in days.
            DurationExt = (NumberOfLine - 1) * TimeStepExt / 86400
            If DurationExt < DurationToCheck Then
                MsgError += "Simulation duration > External File duration" + vbNewLine
                success = False
            End If

            MsgError = "WARNING!" + vbNewLine + shortFilename + vbNewLine + vbNewLine + MsgError
            ' The popup lists every failed condition together, since both checks append to
            ' MsgError.
            If Not success Then
                Dim MsgPop As New MsgPopUp(MsgError)
                MsgPop.ShowDialog()
                MsgPop.Dispose()
            End If
        Else
            success = False
        End If
        Return success
    End Function

    ''' <summary>
    ''' Check if the external file has the relative reference TimeTag align to the initial Simulation Epoch. Compare external Reference epoch, External TimeTags and Simulation Initial Time.
    ''' </summary>
    ''' <param name="filename"></param>
    ''' <param name="InitialSimulationTime"></param>
    ''' <param name="ReferenceEpochInput"></param>
    ''' <returns></returns>
    Public Function CheckExternalFile_FATAL(ByRef filename As String, InitialSimulationTime As Date, ReferenceEpochInput As Date) As Boolean
        Dim filenamePartSplit As String() = filename.Split("\".ToCharArray())
        Dim shortFilename = filenamePartSplit(filenamePartSplit.Count - 1)

        Dim success As Boolean = True
        Dim FirstTimeTag As Boolean
        Dim MsgError As String = ""
        Dim StartExtDate As Date
        Dim ExtTimeStep As Double
        Dim NumLine As Integer
        If CheckExternalFileFormat(filename, StartExtDate, ExtTimeStep, NumLine, FirstTimeTag, MsgError) Then
            ' Whole-second comparison: the simulation start must equal the reference epoch given
            ' for the file.
            If DateAndTime.DateDiff("s", InitialSimulationTime, ReferenceEpochInput) <> 0 Then
                MsgError += "Initial Simulation Time <> External Reference Epoch" + vbNewLine
                success = False
            End If
            ' The flag filled here is the layout flag, so the first-record check runs only for OEM
            ' files. Only the OEM checker sets StartExtDate.
            If FirstTimeTag Then
                If DateAndTime.DateDiff("s", StartExtDate, ReferenceEpochInput) <> 0 Then
                    MsgError += "External Reference Epoch <> First record Timetag" + vbNewLine
                    success = False
                End If
            End If

            If Not success Then
                MsgError = "WARNING!" + vbNewLine + shortFilename + vbNewLine + " INCONSISTENCIES" + vbNewLine + MsgError
            End If

        Else
            success = False
        End If

        ' The popup shows for any failure, including a format failure, which shows the checker's
        ' own message.
        If Not success Then
            Dim MsgPop As New MsgPopUp(MsgError)
            MsgPop.ShowDialog()
            MsgPop.Dispose()
        End If
        Return success
    End Function
    ''' <summary>
    ''' Check the external file format
    ''' </summary>
    ''' <param name="filename"></param>
    ''' <param name="StartDate"></param>
    ''' <param name="timestep"></param>
    ''' <param name="NumberOfLine"></param>
    ''' <param name="isOEM"></param>
    ''' <param name="MsgError"></param>
    ''' <returns></returns>
    Public Function CheckExternalFileFormat(filename As String, ByRef StartDate As Date, ByRef timestep As Double, ByRef NumberOfLine As Integer, ByRef isOEM As Boolean, ByRef MsgError As String) As Boolean
        ' Confirms the file exists, then checks it with the checker for its layout. The step,
        ' record count and start date come back through the ByRef arguments. StartDate is set only
        ' for OEM files.
        Dim success As Boolean = False
        Dim shortFilename As String
        Dim filenamePartSplit As String() = filename.Split("\".ToCharArray())
        shortFilename = filenamePartSplit(filenamePartSplit.Count - 1)
        If IO.File.Exists(filename) Then
            success = True
        Else
            success = False
            ' Text is appended, so anything the caller already put in MsgError stays at the front.
            MsgError += "WARNING!" + vbNewLine + shortFilename + vbNewLine + " HAS NOT BEEN FOUND"

        End If


        If success Then
            ' The layout is found by a separate pass that opens and closes the file on its own.
            isOEM = isOEMfile(filename)
            If isOEM Then
                success = CheckOEMExternalFileFormat(filename, StartDate, timestep, NumberOfLine, MsgError)
            Else
                success = CheckOLDExternalFileFormat(filename, timestep, NumberOfLine, MsgError)

            End If
        End If
        Return success
    End Function

    ''' <summary>
    ''' Checks the plain layout. Every line must parse into four numbers, and no record may have X,
    ''' Y and Z all zero; a blank line fails too. Reading goes on after a failure, so NumberOfLine
    ''' counts every valid record.
    ''' </summary>
    Private Function CheckOLDExternalFileFormat(filename As String, ByRef timestep As Double, ByRef NumberOfLine As Integer, ByRef msgerror As String) As Boolean
        Dim oread As IO.StreamReader
        Dim currentLine As String
        Dim success As Boolean = True
        oread = New IO.StreamReader(filename)
        Dim shortFilename As String
        Dim filenamePartSplit As String() = filename.Split("\".ToCharArray())
        shortFilename = filenamePartSplit(filenamePartSplit.Count - 1)
        NumberOfLine = 0
        Dim TimeTag As Double
        Dim X, Y, Z As Double
        Dim FirstDate As Double = 0.0

        While oread.Peek <> -1
            currentLine = oread.ReadLine()
            If Not currentLine Is Nothing Then
                If getOLDExtValueLine(currentLine, TimeTag, X, Y, Z) Then
                    NumberOfLine += 1
                    If NumberOfLine = 1 Then FirstDate = TimeTag
                    ' The step is the gap between the first two valid records, e.g. 0 and 30 give
                    ' 30. It is left unset when there is only one record.
                    If NumberOfLine = 2 Then timestep = TimeTag - FirstDate
                    If X = 0 And Y = 0 And Z = 0 Then
                        success = False
                    End If
                Else
                    success = False
                End If
            Else
                success = False
            End If
        End While
        If Not success Then
            msgerror += "WARNING!" + vbNewLine + shortFilename + vbNewLine + "FORMAT NOT VALID"
        End If
        If Not oread Is Nothing Then oread.Close()
        Return success
    End Function

    ''' <summary>
    ''' Checks the OEM layout. The metadata must name EARTH, EME2000 and UTC, and the data must have
    ''' a whole-second step and a first record with zero milliseconds. The first record's time, the
    ''' step and the record count are returned.
    ''' </summary>
    Private Function CheckOEMExternalFileFormat(filename As String, ByRef StartTimeTag As Date, ByRef TimeStep As Double, ByRef NumberOfLine As Integer, ByRef MsgError As String) As Boolean
        Dim oread As New IO.StreamReader(filename)
        Dim success As Boolean = True
        Dim shortFilename As String
        Dim filenamePartSplit As String() = filename.Split("\".ToCharArray())
        shortFilename = filenamePartSplit(filenamePartSplit.Count - 1)

        Dim Metadata As List(Of String)
        Dim OBJECT_NAME As String = ""
        Dim OBJECT_ID As String = ""
        Dim CENTER_NAME As String = ""
        Dim REF_FRAME As String = ""
        Dim TIME_SYSTEM As String = ""
        Dim START_TIME As DateTime
        Dim STOP_TIME As DateTime

        ' The metadata block is read in a fixed line order right after META_START.
        getOEMMetaData(oread, OBJECT_NAME, OBJECT_ID, CENTER_NAME, REF_FRAME, TIME_SYSTEM, START_TIME, STOP_TIME)
        ' The three required values are compared case-insensitively, and every mismatch is added
        ' to MsgError.
        If Not String.Compare(CENTER_NAME, "EARTH", True) = 0 Then MsgError += "CENTER_NAME shall be equal to EARTH" + vbNewLine
        If Not String.Compare(REF_FRAME, "EME2000", True) = 0 Then MsgError += "REF_FRAME shall be EME2000" + vbNewLine
        If Not String.Compare(TIME_SYSTEM, "UTC", True) = 0 Then MsgError += "TIME_SYSTEM shall be UTC" + vbNewLine

        Dim oemTimeTag As Date
        ' The data scan runs only when MsgError is still empty, which includes any text the caller
        ' passed in.
        If MsgError = "" Then
            getOEMFieldLine(oread, "META_STOP")
            NumberOfLine = 0
            Do While oread.Peek() <> -1
                Metadata = readStringList(oread, " "c)
                ' Exactly seven tokens count as a record here. Lines with any other count are
                ' skipped without failing.
                If Metadata.Count = 7 Then
                    NumberOfLine += 1
                    If NumberOfLine = 1 Then StartTimeTag = getOEMTimeTag(Metadata(0))
                    If NumberOfLine = 2 Then oemTimeTag = getOEMTimeTag(Metadata(0))
                End If
            Loop
            ' The step is whole seconds plus the millisecond difference. For example, .000 and
            ' .500 one second apart give 1.5, which the next check rejects.
            TimeStep = DateAndTime.DateDiff(DateInterval.Second, StartTimeTag, oemTimeTag) + (oemTimeTag.Millisecond - StartTimeTag.Millisecond) / 1000
        End If
        ' The step must be a whole number of seconds.
        If Not Math.Floor(TimeStep) = TimeStep Then MsgError += "Time step of OEM file shall be a multiple of 1"
        ' The first two records must have the same millisecond part.
        If Not (oemTimeTag.Millisecond - StartTimeTag.Millisecond) = 0 Then MsgError += "Time step of OEM file shall be >= 1"
        ' The first record must fall on a whole second.
        If Not StartTimeTag.Millisecond = 0 Then MsgError += "OEM file first record timetag shall have millisecond = 0"

        If Not MsgError = "" Then
            success = False
            MsgError = "WARNING!" + vbNewLine + shortFilename + vbNewLine + "FORMAT NOT VALID" + vbNewLine + MsgError
        End If
        If Not oread Is Nothing Then oread.Close()

        Return success
    End Function

    ''' <summary>
    ''' Reads forward to the first line of exactly three tokens whose first token is Field, as in
    ''' "KEY = VALUE", and returns the third token. It returns "" if none is found. The reader ends
    ''' just after the matched line, or at end of stream.
    ''' </summary>
    Function getOEMMetaField(oread As IO.StreamReader, Field As String) As String
        Dim result As String = ""
        Dim readahead As Boolean = True
        Try
            While readahead
                Dim currentMetadata As List(Of String) = readStringList(oread, " "c)
                If currentMetadata.Count > 0 Then
                    If currentMetadata(0) = Field And currentMetadata.Count = 3 Then
                        readahead = False
                        result = currentMetadata(2)
                    End If
                End If
                If oread.Peek = -1 Then readahead = False
            End While
        Catch ex As Exception

        End Try
        Return result
    End Function

    ''' <summary>
    ''' Moves the reader to just past the first line whose first token equals Field, or to end of
    ''' stream if there is none. Callers rely on it only for this positioning.
    ''' </summary>
    Function getOEMFieldLine(oread As IO.StreamReader, Field As String) As String
        Dim result As Boolean = False
        Dim readahead As Boolean = True
        Try
            While readahead
                Dim currentMetadata As List(Of String) = readStringList(oread, " "c)
                If currentMetadata.Count > 0 Then
                    If currentMetadata(0) = Field Then
                        readahead = False
                        result = True
                    End If
                End If
                If oread.Peek = -1 Then readahead = False
            End While
        Catch ex As Exception

        End Try
        Return result
    End Function

    ''' <summary>
    ''' Scans the whole file for a line starting with the CCSDS_OEM_VERS token. A file without it,
    ''' or one that throws while reading, is treated as plain layout.
    ''' </summary>
    Function isOEMfile(filename As String) As Boolean
        Dim result As Boolean = False
        Dim readahead As Boolean = True


        Dim currentMetadata As List(Of String)
        Dim oread As IO.StreamReader
        Try
            oread = New IO.StreamReader(filename)
            While readahead
                currentMetadata = readStringList(oread, " "c)
                If currentMetadata.Count > 0 Then
                    If currentMetadata(0) = "CCSDS_OEM_VERS" Then
                        readahead = False
                        result = True
                    End If
                End If
                If oread.Peek = -1 Then readahead = False
            End While
        Catch ex As Exception

        End Try

        If Not oread Is Nothing Then oread.Close()

        Return result
    End Function

    ''' <summary>
    ''' After META_START, takes seven lines in a fixed order and keeps the text after '=' in each. A
    ''' line without '=' throws inside the Try, leaving that field and every later field unchanged.
    ''' </summary>
    Sub getOEMMetaData(oread As IO.StreamReader, ByRef OBJECT_NAME As String, ByRef OBJECT_ID As String, ByRef CENTER_NAME As String, ByRef REF_FRAME As String, ByRef TIME_SYSTEM As String, ByRef START_TIME As Date, ByRef END_TIME As Date)
        Try
            getOEMFieldLine(oread, "META_START")
            OBJECT_NAME = getStringList(oread.ReadLine, "="c).Item(1).Trim
            OBJECT_ID = getStringList(oread.ReadLine, "="c).Item(1).Trim
            CENTER_NAME = getStringList(oread.ReadLine, "="c).Item(1).Trim
            REF_FRAME = getStringList(oread.ReadLine, "="c).Item(1).Trim
            TIME_SYSTEM = getStringList(oread.ReadLine, "="c).Item(1).Trim
            ' The time values are passed on untrimmed. getOEMTimeTag splits them at 'T', '-' and
            ' ':'.
            START_TIME = getOEMTimeTag(getStringList(oread.ReadLine, "="c).Item(1))
            END_TIME = getOEMTimeTag(getStringList(oread.ReadLine, "="c).Item(1))
        Catch ex As Exception

        End Try

    End Sub

    Public Function getOEMTimeTag([field] As String) As Date
        Dim oemTimeTag As DateTime
        Try
            ' Expects "YYYY-MM-DDThh:mm:ss.fff". Without a fractional part the milliseconds are
            ' zero; other malformed input is swallowed and the default DateTime is returned.
            Dim partDate As String() = [field].Split("T"c)(0).Split("-"c)
            Dim partTime As String() = [field].Split("T"c)(1).Split(":"c)
            Dim year As Integer = partDate(0)
            Dim month As Integer = partDate(1)
            Dim day As Integer = partDate(2)
            Dim hour As Integer = partTime(0)
            Dim minute As Integer = partTime(1)
            Dim second As Integer = partTime(2).Split("."c)(0)
            Dim millisecond As Integer = If(partTime(2).Split("."c).Length > 1, CInt(partTime(2).Split("."c)(1)), 0)

            ' Milliseconds are added after building the whole-second value, so a fraction of 1000
            ' or more carries into the following seconds instead of throwing.
            oemTimeTag = New DateTime(year, month, day, hour, minute, second)
            oemTimeTag = oemTimeTag.AddMilliseconds(millisecond)
        Catch ex As Exception

        End Try
        Return oemTimeTag
    End Function

    ''' <summary>
    ''' Formats a DateTime as YYYY-MM-DDThh:mm:ss.fff, the layout getOEMTimeTag reads. Milliseconds
    ''' always get three digits, e.g. 5 s and 7 ms give "05.007".
    ''' </summary>
    Public Function getOEMTimeTagString(TimeTag As DateTime) As String
        Dim timetagString As String = ""
        Try
            timetagString = TimeTag.Year.ToString + "-" + TimeTag.Month.ToString("00") + "-" + TimeTag.Day.ToString("00")
            timetagString += "T"
            timetagString += TimeTag.Hour.ToString("00") & ":"
            timetagString += TimeTag.Minute.ToString("00") & ":"
            timetagString += TimeTag.Second.ToString("00") & "."
            timetagString += TimeTag.Millisecond.ToString("000")
        Catch ex As Exception

        End Try

        Return timetagString
    End Function

    ''' <summary>
    ''' Skips past META_STOP and returns the first line with seven or more tokens. The reader is
    ''' left just after that line. If no such line is found, the last line read is returned.
    ''' </summary>
    Public Function getOEMFirstDataLine(oread As IO.StreamReader) As String
        Dim readahead As Boolean = True
        Dim result As String = ""
        Try
            getOEMFieldLine(oread, "META_STOP")
            While readahead
                result = oread.ReadLine()
                Dim lineList = getStringList(result, " "c)
                If lineList.Count >= 7 Then
                    readahead = False
                End If
                If oread.Peek = -1 Then readahead = False
            End While

        Catch ex As Exception

        End Try
        Return result
    End Function

    ''' <summary>
    ''' Opens its own reader and returns the time tag of the first data line after META_STOP. On
    ''' failure the default Date is returned.
    ''' </summary>
    Public Function getOEMFirstTimeTag(filename As String) As Date
        Dim oemTimeTag As Date
        Dim oread As IO.StreamReader
        Try
            oread = New IO.StreamReader(filename)
            Dim readahead As Boolean = True
            getOEMFieldLine(oread, "META_STOP")
            While readahead
                Dim lineList = getStringList(oread.ReadLine(), " "c)
                If lineList.Count >= 7 Then
                    readahead = False
                    oemTimeTag = getOEMTimeTag(lineList.Item(0))
                End If
                If oread.Peek = -1 Then readahead = False
            End While
        Catch ex As Exception

        End Try
        If Not oread Is Nothing Then oread.Close()
        Return oemTimeTag
    End Function

    ''' <summary>
    ''' Search for a specific timetag in the OEM file.
    ''' </summary>
    ''' <param name="oread"></param>
    ''' <param name="timeTag"></param>
    ''' <param name="timestep"></param>
    ''' <returns></returns>
    Public Function getOEMDataLineByTimeTag(oread As IO.StreamReader, timeTag As DateTime, timestep As Double) As String
        ' Searches forward from the reader's current position, without rewinding, for the first
        ' data line whose time is strictly less than timestep seconds from timeTag. With a step of
        ' 60, a record 30 s before the target already matches. If nothing matches, the last line
        ' read is returned.
        Dim readahead As Boolean = True
        Dim lineList As List(Of String)
        Dim message As String = ""
        Try
            While readahead
                message = oread.ReadLine
                lineList = getStringList(message, " "c)
                If lineList.Count >= 7 Then
                    If Math.Abs(DateAndTime.DateDiff(DateInterval.Second, timeTag, getOEMTimeTag(lineList.Item(0)))) < timestep Then
                        readahead = False
                    End If
                End If
                If oread.Peek = -1 Then readahead = False
            End While
        Catch ex As Exception

        End Try
        Return message
    End Function

    ''' <summary>
    ''' Returns the gap in whole seconds between the first two data lines after META_STOP, or 0 if
    ''' an exception occurs. Milliseconds are dropped, unlike in CheckOEMExternalFileFormat.
    ''' </summary>
    Public Function getOEMTimeStep(filename As String) As Double
        Dim resultTimeStep As Double = 0.0
        Dim oread As IO.StreamReader
        Try
            oread = New IO.StreamReader(filename)
            getOEMFieldLine(oread, "META_STOP")
            Dim readahead As Boolean = True
            Dim lineList As List(Of String)
            Dim previousTimeTag As Date
            Dim nowTimeTag As Date
            Dim lineNumber As Integer = 0

            While readahead
                lineList = getStringList(oread.ReadLine, " "c)
                If lineList.Count >= 7 Then
                    lineNumber += 1
                    If lineNumber = 1 Then previousTimeTag = getOEMTimeTag(lineList.Item(0))
                    If lineNumber = 2 Then nowTimeTag = getOEMTimeTag(lineList.Item(0))
                    If lineNumber = 2 Then readahead = False
                    If oread.Peek = -1 Then readahead = False
                End If
            End While
            resultTimeStep = DateAndTime.DateDiff(DateInterval.Second, previousTimeTag, nowTimeTag)
        Catch ex As Exception

        End Try
        If Not oread Is Nothing Then oread.Close()
        Return resultTimeStep

    End Function

    ''' <summary>
    ''' Returns the time gap between the first two plain-layout records. Here a record needs three
    ''' or more numbers, and a single value on a line triggers a retry with commas.
    ''' </summary>
    Public Function getOLDTimeStep(filename As String) As Double
        Dim resultTimeStep As Double = 0.0
        Dim oread As IO.StreamReader
        Try
            oread = New IO.StreamReader(filename)
            Dim readahead As Boolean = True
            Dim lineList As List(Of Double)

            Dim previousTimeTag As Double
            Dim nowTimeTag As Double
            Dim currentline As String = ""
            Dim lineNumber As Integer = 0

            While readahead
                currentline = oread.ReadLine
                lineList = getDoubleList(currentline, " "c)
                If lineList.Count = 1 Then lineList = getDoubleList(currentline, ","c)
                If lineList.Count >= 3 Then
                    lineNumber += 1
                    If lineNumber = 1 Then previousTimeTag = lineList.Item(0)
                    If lineNumber = 2 Then nowTimeTag = lineList.Item(0)
                    If lineNumber = 2 Then readahead = False
                    If oread.Peek = -1 Then readahead = False
                End If
            End While
            resultTimeStep = (nowTimeTag - previousTimeTag)
        Catch ex As Exception

        End Try
        If Not oread Is Nothing Then oread.Close()
        Return resultTimeStep
    End Function

    ''' <summary>
    ''' Copies header lines up to the first data line, i.e. seven or more tokens not starting with
    ''' COMMENT. The value on the STOP_TIME line is replaced, so "STOP_TIME = old" becomes
    ''' "STOP_TIME = new". The data line is read but not copied, leaving the reader past it.
    ''' </summary>
    Public Function getOEMHeader(oread As IO.StreamReader, NewSTOPTimeTag As DateTime) As String
        Dim readahead As Boolean = True
        Dim result As String = ""
        Try
            Dim lineList As List(Of String)
            While readahead
                Dim currentline As String = oread.ReadLine()
                lineList = getStringList(currentline, " "c)
                If lineList.Count > 0 Then
                    ' COMMENT lines with many words stay in the header instead of ending it.
                    If lineList.Count >= 7 And lineList(0) <> "COMMENT" Then
                        readahead = False
                    ElseIf lineList(0) = "STOP_TIME" Then
                        Dim newSTOPtimeLine As String = currentline.Split("="c)(0) + "= " + getOEMTimeTagString(NewSTOPTimeTag)
                        result += newSTOPtimeLine + vbNewLine
                    Else
                        result += currentline + vbNewLine
                    End If
                Else
                    ' Blank lines are kept so the copied header keeps its layout.
                    If readahead Then result += currentline + vbNewLine
                End If
                If oread.Peek = -1 Then readahead = False
            End While
        Catch ex As Exception

        End Try
        Return result
    End Function

    ''' <summary>
    ''' Converts the argument with CDate, so both a Date and date-formatted text give a Date. Date
    ''' is a value type, so the result is an independent value.
    ''' </summary>
    Public Function cloneDate(dateinput) As Date

        Return CDate(dateinput)
    End Function
End Module
