' Provides three-component vector arithmetic on Double arrays, and turns lists of Single samples
' into histograms, cumulative curves and margins read off those curves. The vector functions read
' only indices 0 to 2, so longer arrays are accepted. VecDiff, VecSum and Normalize return a
' fourth element of 0; the others return three elements. GenerateCDF fills the Xvalue and Yvalue
' arrays that the getCDFMargin overloads then scan and interpolate.
Imports System.Math


Module MathModule
    Function DotProduct(ByVal vec1() As Double, ByVal vec2() As Double) As Double
        Return vec1(0) * vec2(0) + vec1(1) * vec2(1) + vec1(2) * vec2(2)
    End Function

    ''' <summary>
    ''' Right-handed: crossing {1,0,0} with {0,1,0} gives {0,0,1}.
    ''' </summary>
    Function CrossProduct(ByVal vec1() As Double, ByVal vec2() As Double) As Double()
        CrossProduct = {(vec1(1) * vec2(2) - vec2(1) * vec1(2)), (vec1(2) * vec2(0) - vec2(2) * vec1(0)), (vec1(0) * vec2(1) - vec2(0) * vec1(1))}
    End Function

    Function ScaleVector(ByVal vec1() As Double, ByVal k As Double) As Double()
        ScaleVector = {vec1(0) * k, vec1(1) * k, vec1(2) * k}
    End Function

    Function VecDiff(ByVal vec1() As Double, ByVal vec2() As Double) As Double()
        VecDiff = {vec1(0) - vec2(0), vec1(1) - vec2(1), vec1(2) - vec2(2), 0}
    End Function

    Function VecSum(ByVal vec1() As Double, ByVal vec2() As Double) As Double()
        VecSum = {vec1(0) + vec2(0), vec1(1) + vec2(1), vec1(2) + vec2(2), 0}
    End Function

    ''' <summary>
    ''' A zero vector makes vecnorm 0, so every component becomes NaN.
    ''' </summary>
    Function Normalize(ByVal vec() As Double) As Double()
        Dim vecnorm As Double

        vecnorm = GetNorm(vec)

        Return {vec(0) / vecnorm, vec(1) / vecnorm, vec(2) / vecnorm, 0}
    End Function

    Function GetNorm(ByVal vec() As Double) As Double
        Return Sqrt(DotProduct(vec, vec))
    End Function

    ''' <summary>
    ''' Returns radians from 0 to pi. Rounding can push the dot product of two unit vectors slightly
    ''' past 1 or -1, where Acos returns NaN, hence the clamps.
    ''' </summary>
    Function GetAngle(ByVal vec1() As Double, ByVal vec2() As Double) As Double
        Dim DotProd As Double

        DotProd = DotProduct(Normalize(vec1), Normalize(vec2))

        If DotProd > 1 Then DotProd = 1
        If DotProd < -1 Then DotProd = -1

        Return Acos(DotProd)
    End Function

    Function VecReverse(ByVal vec() As Double) As Double()
        Return {-vec(0), -vec(1), -vec(2)}
    End Function

    ''' <summary>
    ''' Xvalue receives bin centres, starting half a bin above Xstart. Bin j counts samples from its
    ''' centre minus half a bin, included, up to its centre plus half a bin, excluded. With Xstart
    ''' 0, BinSize 2 and three bins, the centres are 1, 3 and 5, and a sample of exactly 2 lands in
    ''' the middle bin. Samples below Xstart, or at or above Xstart + BinNumber*BinSize, are not
    ''' counted.
    ''' </summary>
    Sub GenerateHistogram(ByVal array As List(Of Single), ByRef Xvalue() As Single, ByRef Yvalue() As Single, ByVal BinSize As Single, ByVal BinNumber As Integer, ByVal Xstart As Single)
        Dim bmin As Double
        Dim bmax As Double

        ReDim Xvalue(BinNumber - 1)
        ReDim Yvalue(BinNumber - 1)

        For i As Integer = 0 To BinNumber - 1
            Xvalue(i) = i * BinSize + BinSize / 2 + Xstart
            Yvalue(i) = 0
        Next

        For i As Integer = 0 To array.Count - 1
            For j As Integer = 0 To BinNumber - 1
                If j = 0 Then bmin = Xvalue(j) - BinSize / 2.0
                If j > 0 Then bmin = Xvalue(j - 1) + BinSize / 2.0
                bmax = Xvalue(j) + BinSize / 2.0
                If array(i) >= bmin And array(i) < bmax Then Yvalue(j) = Yvalue(j) + 1
            Next
        Next

    End Sub

    ''' <summary>
    ''' Here Xvalue holds grid points XStart + i*BinSize, not centres. With MinorFlag, each point
    ''' counts the samples at or below it, giving a rising curve. Without it, each point counts the
    ''' samples at or above it, giving a falling curve. The counts are then divided by Denominator.
    ''' Samples {1,2,3} on grid 0 to 3 with Denominator 3 give 0, 0.33, 0.67, 1 with MinorFlag and
    ''' 1, 1, 0.67, 0.33 without.
    ''' </summary>
    Sub GenerateCDF(ByVal array As List(Of Single), ByRef Xvalue() As Single, ByRef Yvalue() As Single, ByVal BinSize As Single, ByVal BinNumber As Integer, ByVal XStart As Single, ByVal Denominator As Single, ByVal MinorFlag As Boolean)

        ReDim Xvalue(BinNumber - 1)
        ReDim Yvalue(BinNumber - 1)

        For i As Integer = 0 To BinNumber - 1
            Xvalue(i) = i * BinSize + XStart
            Yvalue(i) = 0
        Next

        If MinorFlag Then

            For i As Integer = 0 To array.Count - 1
                For j As Integer = 0 To BinNumber - 1
                    If array(i) <= Xvalue(j) Then Yvalue(j) = Yvalue(j) + 1
                Next
            Next
        ElseIf Not MinorFlag Then
            For i As Integer = 0 To array.Count - 1
                For j As Integer = 0 To BinNumber - 1
                    If array(i) >= Xvalue(j) Then Yvalue(j) = Yvalue(j) + 1
                Next
            Next
        End If
        For j As Integer = 0 To BinNumber - 1
            Yvalue(j) = Yvalue(j) / Denominator
        Next


    End Sub

    ''' <summary>
    ''' Reads a falling curve such as GenerateCDF gives without MinorFlag, with every X shifted by
    ''' RefBW - 30. Yvalue(0) is taken as the top, and upperValue ends as the smallest nonzero Y at
    ''' its last occurrence. Yref above the top returns -1000000. Yref at or below that smallest
    ''' value returns Xref minus its shifted X. Anything between is interpolated.
    ''' </summary>
    Function getCDFMargin(ByVal Xref As Single, ByVal Yref As Single, ByRef Xvalue() As Single, ByRef Yvalue() As Single, ByVal RefBW As Single) As Single
        Dim lowerValue As Single
        Dim upperValue As Single
        Dim Ythloc As Single
        Dim lowerValueX As Single
        Dim upperValueX As Single
        Dim YcoordRef As Single
        Dim XcoordRef As Single
        Dim Margin As Single
        Dim slope As Single
        Dim XcoordRefDif As Single

        lowerValue = Yvalue(0)
        upperValue = 1
        For ii As Integer = 0 To Yvalue.Count - 1
            If Yvalue(ii) = lowerValue Then
                lowerValue = Yvalue(ii)
                lowerValueX = Xvalue(ii)
            End If
            If Yvalue(ii) <> 0 And Yvalue(ii) <= upperValue Then
                upperValue = Yvalue(ii)
                upperValueX = Xvalue(ii) + RefBW - 30
            End If
        Next
        If Yref > lowerValue Then
            Margin = -1000000
        ElseIf Yref <= upperValue Then
            Margin = Xref - upperValueX
        ElseIf Yref <= lowerValue And Yref > upperValue Then
            For ii As Integer = 0 To Yvalue.Count - 2
                If Yref <= Yvalue(ii) And Yref > Yvalue(ii + 1) Then
                    YcoordRef = Yvalue(ii)
                    Ythloc = Yvalue(ii + 1)
                    XcoordRef = Xvalue(ii) + RefBW - 30
                    XcoordRefDif = Xvalue(ii + 1) + RefBW - 30

                End If
            Next
            ' Linear interpolation on the last matching segment. With Y {1, 0.5, 0.1}, X {0, 10,
            ' 20}, RefBW 30 and Yref 0.3, the segment 0.5 to 0.1 has slope -0.04 and crosses 0.3
            ' at X 15, so the margin is Xref - 15.
            slope = (Ythloc - YcoordRef) / (XcoordRefDif - XcoordRef)
            XcoordRef = (Yref + slope * XcoordRef - YcoordRef) / slope
            Margin = Xref - XcoordRef
        Else
            ' Reached only when every comparison above fails, as with a NaN Yref.
            Margin = -10000
        End If
        getCDFMargin = Margin

    End Function

    ''' <summary>
    ''' Same reading for a rising curve such as GenerateCDF gives with MinorFlag, but with no X
    ''' shift and the sign reversed (curve X minus Xref). The last Y is the top, and upperValue ends
    ''' as the smallest nonzero Y at its first occurrence. upperFound lets a first value of exactly
    ''' 1 still be taken.
    ''' </summary>
    Function getCDFMargin(ByVal Xref As Single, ByVal Yref As Single, ByRef Xvalue() As Single, ByRef Yvalue() As Single) As Single
        Dim lowerValue As Single
        Dim upperValue As Single
        Dim Ythloc As Single
        Dim lowerValueX As Single
        Dim upperValueX As Single
        Dim YcoordRef As Single
        Dim XcoordRef As Single
        Dim Margin As Single
        Dim slope As Single
        Dim XcoordRefDif As Single
        Dim upperFound As Boolean

        lowerValue = Yvalue(Yvalue.Count - 1)
        upperValue = 1
        For ii As Integer = 0 To Yvalue.Count - 1
            If ii < Yvalue.Count - 1 AndAlso Yvalue(ii + 1) = lowerValue And Yvalue(ii) < lowerValue Then
                lowerValueX = Xvalue(ii + 1)
            End If
            If Yvalue(ii) <> 0 And (Yvalue(ii) < upperValue Or (Not upperFound And Yvalue(ii) = upperValue)) Then
                upperValue = Yvalue(ii)
                upperValueX = Xvalue(ii)
                upperFound = True
            End If
        Next
        If Yref > lowerValue Then
            Margin = -1000000
        ElseIf Yref <= upperValue Then
            Margin = upperValueX - Xref
        ElseIf Yref <= lowerValue And Yref > upperValue Then
            For ii As Integer = 1 To Yvalue.Count - 1
                If Yref > Yvalue(ii - 1) And Yref <= Yvalue(ii) Then
                    YcoordRef = Yvalue(ii - 1)
                    Ythloc = Yvalue(ii)
                    XcoordRef = Xvalue(ii - 1)
                    XcoordRefDif = Xvalue(ii)

                End If
            Next
            ' With Y {0, 0.2, 0.6, 1}, X {0, 10, 20, 30} and Yref 0.4, the segment 0.2 to 0.6 has
            ' slope 0.04 and crosses 0.4 at X 15, so the margin is 15 - Xref.
            slope = (Ythloc - YcoordRef) / (XcoordRefDif - XcoordRef)
            XcoordRef = (Yref + slope * XcoordRef - YcoordRef) / slope
            Margin = XcoordRef - Xref
        Else
            Margin = -10000
        End If
        getCDFMargin = Margin

    End Function
End Module
