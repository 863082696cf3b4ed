' Converts a reference-bandwidth choice between four forms: a combo-box index (0–5), an XML token
' such as "1kHz", a numeric value in {0, 30, 36, 60, 70, 80], and a dBW unit label. The same order
' of six bandwidths (1 Hz, 1 kHz, 4 kHz, 1 MHz, 10 MHz, 100 MHz) is repeated in every table, so an
' index, token and value always refer to the same entry. Callers first fill a combo with an Init
' routine, then use the get functions to read the selection, or the set routines to restore one
' from a saved token or number.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.OleDb

Imports System.Reflection
Imports System.Reflection.Emit


Module ReferenceBWmodule


    '++++++++++++++++++++++ Reference BW  ++++++++++++++++++++++++'

    Sub InitIoRefBW_combo(ByRef refBW As DevExpress.XtraEditors.ComboBoxEdit)

        ' Clearing first means calling this again rebuilds the list instead of adding a second
        ' copy of the six items.
        refBW.Properties.Items.Clear()
        refBW.Properties.Items.Add("1 Hz")
        refBW.Properties.Items.Add("1 kHz")
        refBW.Properties.Items.Add("4 kHz")
        refBW.Properties.Items.Add("1 MHz")
        refBW.Properties.Items.Add("10 MHz")
        refBW.Properties.Items.Add("100 MHz")

        ' Index 1 (1 kHz) is the default selection, which matches the fallback value of 30 in
        ' getIoRefBW_value.
        refBW.SelectedIndex = 1

    End Sub


    ''' <summary>
    ''' Only the item text differs from InitIoRefBW_combo; the index order is the same, so every
    ''' index-based getter below works for either combo.
    ''' </summary>
    Sub InitIoRefBW_combo2(ByRef refBW As DevExpress.XtraEditors.ComboBoxEdit)

        refBW.Properties.Items.Clear()
        refBW.Properties.Items.Add("Io Ref. BW 1 Hz")
        refBW.Properties.Items.Add("Io Ref. BW 1 kHz")
        refBW.Properties.Items.Add("Io Ref. BW 4 kHz")
        refBW.Properties.Items.Add("Io Ref. BW 1 MHz")
        refBW.Properties.Items.Add("Io Ref. BW 10 MHz")
        refBW.Properties.Items.Add("Io Ref. BW 100 MHz")

        refBW.SelectedIndex = 1

    End Sub

    ''' <summary>
    ''' Nothing is cleared here, so calling it twice on the same list leaves twelve entries; the
    ''' strings are the same tokens that getIoRefBW_xml returns and setIoRefBW accepts.
    ''' </summary>
    Sub initIoRefBW_list(ByRef ListReferenceBW As System.Collections.Generic.List(Of String))

        ListReferenceBW.Add("1Hz")
        ListReferenceBW.Add("1kHz")
        ListReferenceBW.Add("4kHz")
        ListReferenceBW.Add("1MHz")
        ListReferenceBW.Add("10MHz")
        ListReferenceBW.Add("100MHz")

    End Sub

    ''' <summary>
    ''' An index outside 0–5, such as -1 when nothing is selected, returns "", and setIoRefBW then
    ''' matches no case.
    ''' </summary>
    Function getIoRefBW_xml(ByVal selectedIndex As Integer) As String

        If selectedIndex = 0 Then Return "1Hz"
        If selectedIndex = 1 Then Return "1kHz"
        If selectedIndex = 2 Then Return "4kHz"
        If selectedIndex = 3 Then Return "1MHz"
        If selectedIndex = 4 Then Return "10MHz"
        If selectedIndex = 5 Then Return "100MHz"

        Return ""

    End Function

    Function getIoRefBW_value(ByVal selectedIndex As Integer) As Double

        ' This default makes any index outside 0–5 act like 1 kHz, whereas the string getters
        ' return "" for the same input.
        getIoRefBW_value = 30

        ' Each value equals 10·log10 of the bandwidth in hertz; for example, 1 MHz gives
        ' 10·log10(1 000 000) = 60, and 4 kHz gives 36.02, which is stored as 36.
        If selectedIndex = 0 Then getIoRefBW_value = 0
        If selectedIndex = 1 Then getIoRefBW_value = 30
        If selectedIndex = 2 Then getIoRefBW_value = 36
        If selectedIndex = 3 Then getIoRefBW_value = 60
        If selectedIndex = 4 Then getIoRefBW_value = 70
        If selectedIndex = 5 Then getIoRefBW_value = 80


    End Function

    Function getIoRefBW_label(ByVal selectedIndex As Integer) As String
        If selectedIndex = 0 Then Return "Io [dBW/Hz]"
        If selectedIndex = 1 Then Return "Io [dBW/kHz]"
        If selectedIndex = 2 Then Return "Io [dBW/4kHz]"
        If selectedIndex = 3 Then Return "Io [dBW/MHz]"
        If selectedIndex = 4 Then Return "Io [dBW/10MHz]"
        If selectedIndex = 5 Then Return "Io [dBW/100MHz]"

        Return ""

    End Function

    Function getIoRefBW_unitmeasure(ByVal selectedIndex As Integer) As String
        If selectedIndex = 0 Then Return "dBW/Hz"
        If selectedIndex = 1 Then Return "dBW/kHz"
        If selectedIndex = 2 Then Return "dBW/4kHz"
        If selectedIndex = 3 Then Return "dBW/MHz"
        If selectedIndex = 4 Then Return "dBW/10MHz"
        If selectedIndex = 5 Then Return "dBW/100MHz"

        Return ""

    End Function

    ''' <summary>
    ''' Sets the number and the combo together from one XML token; an unknown token leaves both
    ''' ByRef arguments unchanged, so they keep whatever they held before.
    ''' </summary>
    Sub setIoRefBW(ByVal XMLparameter As String, ByRef referenceBW As Double, ByRef refBW As DevExpress.XtraEditors.ComboBoxEdit)

        Select Case XMLparameter
            Case "1Hz"
                referenceBW = 0
                refBW.SelectedIndex = 0
            Case "1kHz"
                referenceBW = 30
                refBW.SelectedIndex = 1
            Case "4kHz"
                referenceBW = 36
                refBW.SelectedIndex = 2
            Case "1MHz"
                referenceBW = 60
                refBW.SelectedIndex = 3
            Case "10MHz"
                referenceBW = 70
                refBW.SelectedIndex = 4
            Case "100MHz"
                referenceBW = 80
                refBW.SelectedIndex = 5
        End Select

    End Sub

    ''' <summary>
    ''' Uses the same mapping as setIoRefBW but touches no control, so it can run before any form
    ''' exists.
    ''' </summary>
    Sub setIoRefBW_value(ByVal XMLparameter As String, ByRef referenceBW As Double)

        Select Case XMLparameter
            Case "1Hz"
                referenceBW = 0
            Case "1kHz"
                referenceBW = 30
            Case "4kHz"
                referenceBW = 36
            Case "1MHz"
                referenceBW = 60
            Case "10MHz"
                referenceBW = 70
            Case "100MHz"
                referenceBW = 80
        End Select

    End Sub

    Sub setIoRefBW_combo(ByVal XMLparameter As String, ByRef refBW As DevExpress.XtraEditors.ComboBoxEdit)
        Select Case XMLparameter
            Case "1Hz"
                refBW.SelectedIndex = 0
            Case "1kHz"
                refBW.SelectedIndex = 1
            Case "4kHz"
                refBW.SelectedIndex = 2
            Case "1MHz"
                refBW.SelectedIndex = 3
            Case "10MHz"
                refBW.SelectedIndex = 4
            Case "100MHz"
                refBW.SelectedIndex = 5
        End Select

    End Sub

    ''' <summary>
    ''' The Double match is exact, so a computed 36.02 selects nothing and the combo keeps its
    ''' current index.
    ''' </summary>
    Sub setIoRefBW_combo(ByVal referenceBW As Double, ByRef refBW As DevExpress.XtraEditors.ComboBoxEdit)

        Select Case referenceBW

            Case 0
                refBW.SelectedIndex = 0
            Case 30
                refBW.SelectedIndex = 1
            Case 36
                refBW.SelectedIndex = 2
            Case 60
                refBW.SelectedIndex = 3
            Case 70
                refBW.SelectedIndex = 4
            Case 80
                refBW.SelectedIndex = 5

        End Select

    End Sub

    ''' <summary>
    ''' Any value outside the six keys returns "error" rather than "", unlike the index-based
    ''' getIoRefBW_unitmeasure.
    ''' </summary>
    Function getIoRefBWUnitMeasure(ByVal referenceBW As Double) As String
        Select Case referenceBW

            Case 0
                Return "dBW/Hz"
            Case 30
                Return "dBW/kHz"
            Case 36
                Return "dBW/4kHz"
            Case 60
                Return "dBW/MHz"
            Case 70
                Return "dBW/10MHz"
            Case 80
                Return "dBW/100MHz"
            Case Else
                Return "error"
        End Select
    End Function

    ''' <summary>
    ''' Uses the same keys as getIoRefBWUnitMeasure with the unit wrapped in brackets; for example,
    ''' 60 gives "[dBW/MHz]".
    ''' </summary>
    Function getIoRefBWUnitMeasure_bracket(ByVal referenceBW As Double) As String
        Select Case referenceBW

            Case 0
                Return "[dBW/Hz]"
            Case 30
                Return "[dBW/kHz]"
            Case 36
                Return "[dBW/4kHz]"
            Case 60
                Return "[dBW/MHz]"
            Case 70
                Return "[dBW/10MHz]"
            Case 80
                Return "[dBW/100MHz]"
            Case Else
                Return "error"
        End Select
    End Function


End Module
