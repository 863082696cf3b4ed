Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' Formats, checks and constants shared by every form and module: the en-US culture used for all
''' numbers written or read, the text-box formats and checks, list and path helpers, the program
''' folders and the dataset error list.
''' </summary>
Module FormatAndConstantModule

    ''' <summary>
    ''' Passed to every Parse and ToString of numbers that are stored or written, so the decimal
    ''' mark is a point whatever the machine culture is.
    ''' </summary>
    Public culture_enUS As New CultureInfo("en-US")

    ''' <summary>
    ''' Messages of the sections that failed while copying between the datasets and the forms.
    ''' CheckErrorOnDSMgm offers to write them to a debug file.
    ''' </summary>
    Public ErrorDSMgm As New List(Of String)

    Public Const rad2deg As Double = 180.0 / Math.PI
    Public Const RadToDeg As Double = 180.0 / Math.PI

    ''' <summary>
    ''' Size in pixels of the PNG files exported from the charts.
    ''' </summary>
    Public Const PngWidth As Integer = 1920
    Public Const PngHeight As Integer = 1080

    ''' <summary>
    ''' Longest player ID and setup file name, in characters, that pass without a warning.
    ''' </summary>
    Public Const MaxIDLength As Integer = 15
    Public Const MaxXMLLength As Integer = 55

    Public Const PrintChartTooltip As String = "Print the chart"
    Public Const ExportImageTooltip As String = "Export the image as a PNG file"
    Public Const ExportTXTTooltip As String = "Export the chart data to a text file"

    Private RandomGenerator As New Random()

    ''' <summary>
    ''' A whole number from 0 to MaxValue, both included; for example 99 gives 0 to 99.
    ''' </summary>
    Public Function getRandomNumber(ByVal MaxValue As Integer) As Integer
        Return RandomGenerator.Next(0, MaxValue + 1)
    End Function

#Region "Numbers in text"

    ''' <summary>
    ''' Reads the number at the start of the text with culture_enUS. The exponent may be written
    ''' with E, e, d or D, so "1.5D+03" gives 1500, and a unit after the number is ignored, so
    ''' "12.50000 deg" gives 12.5. Throws FormatException when the text does not start with a
    ''' number, for example an empty text.
    ''' </summary>
    Public Function getDBLfromTEXT(ByVal Text As String) As Double
        Dim Number As String = LeadingNumber(Text)
        If Number = "" Then Throw New FormatException("Not a number: " & Text)
        Return Double.Parse(Number.Replace("d", "E").Replace("D", "E"), NumberStyles.Float, culture_enUS)
    End Function

    ''' <summary>
    ''' The number shown in a text box, without its unit: "7000.0000 km" gives 7000. An empty box
    ''' or a text that is not a number gives 0.
    ''' </summary>
    Public Function TextBoxToDouble(ByVal Text As String) As Double
        If LeadingNumber(Text) = "" Then Return 0.0
        Return getDBLfromTEXT(Text)
    End Function

    ''' <summary>
    ''' The number of a text box as it is stored in the datasets: without the unit and written
    ''' with culture_enUS, so "0.50000 deg" gives "0.5" and an empty box gives "0".
    ''' </summary>
    Public Function TextBoxToString(ByVal Text As String) As String
        Return TextBoxToDouble(Text).ToString(culture_enUS)
    End Function

    ''' <summary>
    ''' The leading "[sign]digits[.digits][exponent]" part of the text, or "" when there is none.
    ''' </summary>
    Private Function LeadingNumber(ByVal Text As String) As String
        If Text Is Nothing Then Return ""
        Return Regex.Match(Text.Trim(), "^[-+]?(\d+\.?\d*|\.\d+)([eEdD][-+]?\d+)?").Value
    End Function

#End Region

#Region "Lists"

    ''' <summary>
    ''' Splits the text at every Separator and drops the empty parts, so several spaces between
    ''' two values count as one separator and a blank line gives an empty list. The parts are not
    ''' trimmed: "a ; b" split at ";" gives "a " and " b". Nothing (the end of a file) throws.
    ''' </summary>
    Public Function getStringList(ByVal Text As String, ByVal Separator As Char) As List(Of String)
        Return New List(Of String)(Text.Split({Separator}, StringSplitOptions.RemoveEmptyEntries))
    End Function

    ''' <summary>
    ''' Like getStringList, with every part read by getDBLfromTEXT: "0 ; 5 ; 10" gives 0, 5 and 10.
    ''' A part that is not a number throws.
    ''' </summary>
    Public Function getDoubleList(ByVal Text As String, ByVal Separator As Char) As List(Of Double)
        Dim DoubleList As New List(Of Double)
        For Each Part As String In getStringList(Text, Separator)
            DoubleList.Add(getDBLfromTEXT(Part))
        Next
        Return DoubleList
    End Function

    ''' <summary>
    ''' Reads the next line of the file and splits it as getStringList does.
    ''' </summary>
    Public Function readStringList(ByVal Reader As StreamReader, ByVal Separator As Char) As List(Of String)
        Return getStringList(Reader.ReadLine(), Separator)
    End Function

    ''' <summary>
    ''' Reads the next line of the file and splits it as getDoubleList does.
    ''' </summary>
    Public Function readDoubleList(ByVal Reader As StreamReader, ByVal Separator As Char) As List(Of Double)
        Return getDoubleList(Reader.ReadLine(), Separator)
    End Function

#End Region

#Region "Text box formats"

    ''' <summary>
    ''' Shows the number of the box with a numeric format that can carry its unit, for example
    ''' "##0.00000 deg". TextBoxToDouble and TextBoxToString read the number back without the unit.
    ''' </summary>
    Public Sub SetFormat(ByVal TextBox As DevExpress.XtraEditors.TextEdit, ByVal Format As String)
        TextBox.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        TextBox.Properties.Mask.EditMask = Format
        TextBox.Properties.Mask.UseMaskAsDisplayFormat = True
    End Sub

    ''' <summary>
    ''' Same as SetFormat. MultipleEdit calls it to switch one box between parameters, each with its
    ''' unit, also after SetFormatTime.
    ''' </summary>
    Public Sub SetFormatwithUnitMeasure(ByVal TextBox As DevExpress.XtraEditors.TextEdit, ByVal Format As String)
        SetFormat(TextBox, Format)
    End Sub

    ''' <summary>
    ''' Shows a time of day, for example "HH:mm:ss". The box text is then exactly in that format,
    ''' which the callers read with ParseExact or store as it is.
    ''' </summary>
    Public Sub SetFormatTime(ByVal TextBox As DevExpress.XtraEditors.TextEdit, ByVal Format As String)
        TextBox.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        TextBox.Properties.Mask.EditMask = Format
        TextBox.Properties.Mask.UseMaskAsDisplayFormat = True
    End Sub

    ''' <summary>
    ''' Shows and edits the date with the given format, for example "dd/MM/yyyy".
    ''' </summary>
    Public Sub SetFormatDate(ByVal DateBox As DevExpress.XtraEditors.DateEdit, ByVal Format As String)
        DateBox.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DateBox.Properties.DisplayFormat.FormatString = Format
        DateBox.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DateBox.Properties.EditFormat.FormatString = Format
        DateBox.Properties.Mask.EditMask = Format
        DateBox.Properties.Mask.UseMaskAsDisplayFormat = True
    End Sub

    ''' <summary>
    ''' Tooltip for a single-bound value, with the operators of checkTextEditValue written in words:
    ''' ("Semi major axis", "&gt;", " Earth radius") gives "Semi major axis shall be greater than
    ''' Earth radius".
    ''' </summary>
    Public Sub setTooltip(ByVal TextBox As DevExpress.XtraEditors.TextEdit, ByVal Name As String, ByVal CheckType As String, ByVal Value As String)
        TextBox.ToolTip = Name & " shall be " & OperatorText(CheckType) & " " & Value.Trim()
    End Sub

    ''' <summary>
    ''' Tooltip for a value between two bounds, "=" marking an included bound as in
    ''' checkTextEditValue: ("Duty Cycle", "&lt;&gt;=", "0", "100 %") gives "Duty Cycle shall be
    ''' greater than 0 and less than or equal to 100 %".
    ''' </summary>
    Public Sub setTooltip(ByVal TextBox As DevExpress.XtraEditors.TextEdit, ByVal Name As String, ByVal CheckType As String, ByVal ValueInf As String, ByVal ValueSup As String)
        Dim Inf As String = If(CheckType.StartsWith("="), ">=", ">")
        Dim Sup As String = If(CheckType.EndsWith("="), "<=", "<")
        TextBox.ToolTip = Name & " shall be " & OperatorText(Inf) & " " & ValueInf.Trim() & " and " & OperatorText(Sup) & " " & ValueSup.Trim()
    End Sub

    Private Function OperatorText(ByVal CheckType As String) As String
        Select Case CheckType
            Case ">"
                Return "greater than"
            Case ">="
                Return "greater than or equal to"
            Case "<"
                Return "less than"
            Case "<="
                Return "less than or equal to"
        End Select
        Return CheckType
    End Function

#End Region

#Region "Text box checks"

    ''' <summary>
    ''' Single-bound check of the number in the box, as checkDSValue does on a dataset field:
    ''' "&gt;", "&gt;=", "&lt;" or "&lt;=" against Value. An empty box or a text that is not a
    ''' number fails, and so does an operator not listed here. The box is marked with
    ''' SetWarningField, normal when it passes and warning when it fails.
    ''' </summary>
    Public Function checkTextEditValue(ByVal TextBox As DevExpress.XtraEditors.TextEdit, ByVal CheckType As String, ByVal Value As Double) As Boolean
        Dim Result As Boolean = False
        Try
            Dim Current As Double = getDBLfromTEXT(TextBox.Text)
            Select Case CheckType
                Case ">"
                    Result = Current > Value
                Case ">="
                    Result = Current >= Value
                Case "<"
                    Result = Current < Value
                Case "<="
                    Result = Current <= Value
            End Select
        Catch ex As Exception
            Result = False
        End Try
        SetWarningField(Result, TextBox)
        Return Result
    End Function

    ''' <summary>
    ''' Two-bound check, as checkDSValue does on a dataset field. "=" marks an included bound, so
    ''' "=&lt;&gt;=" includes both, "&lt;&gt;=" excludes the lower bound, "=&lt;&gt;" excludes the
    ''' upper one and "&lt;&gt;" excludes both. The box is marked as in the single-bound check.
    ''' </summary>
    Public Function checkTextEditValue(ByVal TextBox As DevExpress.XtraEditors.TextEdit, ByVal CheckType As String, ByVal ValueInf As Double, ByVal ValueSup As Double) As Boolean
        Dim Result As Boolean = False
        Try
            Dim Current As Double = getDBLfromTEXT(TextBox.Text)
            Select Case CheckType
                Case "<>"
                    Result = Current > ValueInf And Current < ValueSup
                Case "<>="
                    Result = Current > ValueInf And Current <= ValueSup
                Case "=<>"
                    Result = Current >= ValueInf And Current < ValueSup
                Case "=<>="
                    Result = Current >= ValueInf And Current <= ValueSup
            End Select
        Catch ex As Exception
            Result = False
        End Try
        SetWarningField(Result, TextBox)
        Return Result
    End Function

    ''' <summary>
    ''' The start value must be strictly below the end value, as checkDSvalueRange asks of the
    ''' dataset. Both boxes are marked with SetWarningField.
    ''' </summary>
    Public Function checkStartBegin(ByVal StartBox As DevExpress.XtraEditors.TextEdit, ByVal EndBox As DevExpress.XtraEditors.TextEdit) As Boolean
        Dim Result As Boolean = TextBoxToDouble(StartBox.Text) < TextBoxToDouble(EndBox.Text)
        SetWarningField(Result, StartBox)
        SetWarningField(Result, EndBox)
        Return Result
    End Function

    ''' <summary>
    ''' An ID may hold up to MaxIDLength characters. A longer one fails and the box gets the soft
    ''' warning, since the ID is still accepted.
    ''' </summary>
    Public Function checkLengthID(ByVal IDBox As DevExpress.XtraEditors.TextEdit) As Boolean
        Dim Result As Boolean = IDBox.Text.Length <= MaxIDLength
        SetWarningFieldSoft(Result, IDBox)
        Return Result
    End Function

    ''' <summary>
    ''' Marks a wrong value with a red border, or gives the box back its normal SlateGray border.
    ''' </summary>
    Public Sub SetWarningField(ByVal isOK As Boolean, ByVal TextBox As DevExpress.XtraEditors.TextEdit)
        SetBorderColor(TextBox, If(isOK, Color.SlateGray, Color.Red))
    End Sub

    ''' <summary>
    ''' Marks a value that is accepted but not advised, such as a long ID, with a DarkOrange
    ''' border, or gives the box back its normal SlateGray border.
    ''' </summary>
    Public Sub SetWarningFieldSoft(ByVal isOK As Boolean, ByVal TextBox As DevExpress.XtraEditors.TextEdit)
        SetBorderColor(TextBox, If(isOK, Color.SlateGray, Color.DarkOrange))
    End Sub

    Private Sub SetBorderColor(ByVal TextBox As DevExpress.XtraEditors.TextEdit, ByVal BorderColor As Color)
        TextBox.Properties.Appearance.BorderColor = BorderColor
        TextBox.Properties.Appearance.Options.UseBorderColor = True
        TextBox.Properties.AppearanceFocused.BorderColor = BorderColor
        TextBox.Properties.AppearanceFocused.Options.UseBorderColor = True
    End Sub

#End Region

#Region "Files and folders"

    ''' <summary>
    ''' The folder the program runs from, where the exe is.
    ''' </summary>
    Public ReadOnly Property HomeFolder As String
        Get
            Return Path.GetDirectoryName(GetType(FormatAndConstantModule).Assembly.Location)
        End Get
    End Property

    ''' <summary>
    ''' Holds LastSetup.txt and NewFile.xml.
    ''' </summary>
    Public ReadOnly Property SetupFolder As String
        Get
            Return ProgramFolder("Setup")
        End Get
    End Property

    ''' <summary>
    ''' The map data shipped with the program: shapefiles, SHORES3.dat and the map icons.
    ''' </summary>
    Public ReadOnly Property MapsFolder As String
        Get
            Return ProgramFolder("Maps")
        End Get
    End Property

    ''' <summary>
    ''' Where the user-designed antenna files are loaded from and saved to.
    ''' </summary>
    Public ReadOnly Property UDAFolder As String
        Get
            Return ProgramFolder("UDA")
        End Get
    End Property

    ''' <summary>
    ''' A folder inside HomeFolder, created when it is missing. The path has no trailing separator,
    ''' so callers add "\" or "/" and the file name.
    ''' </summary>
    Private Function ProgramFolder(ByVal Name As String) As String
        Dim FolderPath As String = Path.Combine(HomeFolder, Name)
        Directory.CreateDirectory(FolderPath)
        Return FolderPath
    End Function

    ''' <summary>
    ''' The file name with its extension, after the last "\" or "/": "C:\runs\case1.xml" gives
    ''' "case1.xml".
    ''' </summary>
    Public Function GetFilenameFromFilePath(ByVal FilePath As String) As String
        Return FilePath.Substring(FilePath.LastIndexOfAny({"\"c, "/"c}) + 1)
    End Function

    ''' <summary>
    ''' The folder before the last "\" or "/", without a trailing separator: "C:\runs\case1.xml"
    ''' gives "C:\runs". A bare file name gives "".
    ''' </summary>
    Public Function GetFolderFromFilePath(ByVal FilePath As String) As String
        Dim Index As Integer = FilePath.LastIndexOfAny({"\"c, "/"c})
        If Index < 0 Then Return ""
        Return FilePath.Substring(0, Index)
    End Function

    ''' <summary>
    ''' The extension of the file name with its dot and its case, for example ".xml"; "" when the
    ''' name has no dot.
    ''' </summary>
    Public Function getExtension(ByVal FilePath As String) As String
        Dim FileName As String = GetFilenameFromFilePath(FilePath)
        Dim Index As Integer = FileName.LastIndexOf("."c)
        If Index < 0 Then Return ""
        Return FileName.Substring(Index)
    End Function

    ''' <summary>
    ''' True when the file has the extension, given without its dot. The case must match, so
    ''' "SET" and "set" are two extensions.
    ''' </summary>
    Public Function checkExtension(ByVal FilePath As String, ByVal Extension As String) As Boolean
        Return getExtension(FilePath) = "." & Extension
    End Function

#End Region

#Region "Antenna names"

    ''' <summary>
    ''' Gives the antenna pattern name of this release for a name written by an older one, which
    ''' may differ in case, spacing, dashes or the "Parabolic-" prefix: "User-design" gives
    ''' "User-Design" and "APP 8 / Annex 3" gives "Parabolic-APP 8 / Annex 3". The names come
    ''' from DSCheckModule.AntennaTypeList. A name that matches none is returned as it is.
    ''' </summary>
    Public Function ConvertAntennaType(ByVal OldName As String) As String
        If AntennaTypeList.Count = 0 Then InitSelectors()
        Dim OldKey As String = AntennaKey(OldName)
        For Each Name As String In AntennaTypeList
            If AntennaKey(Name) = OldKey Then Return Name
        Next
        Return OldName
    End Function

    ''' <summary>
    ''' The antenna column of an old .SET file, which may carry blanks around the name, converted
    ''' as ConvertAntennaType does.
    ''' </summary>
    Public Function ConvertOLDSETFILEAntennaType(ByVal OldName As String) As String
        Return ConvertAntennaType(Trim(OldName))
    End Function

    ''' <summary>
    ''' Lower-case letters and digits of the name, without a leading "parabolic".
    ''' </summary>
    Private Function AntennaKey(ByVal Name As String) As String
        Dim Key As String = ""
        For Each c As Char In Name.ToLowerInvariant()
            If Char.IsLetterOrDigit(c) Then Key &= c
        Next
        If Key.StartsWith("parabolic") Then Key = Key.Substring("parabolic".Length)
        Return Key
    End Function

#End Region

End Module
