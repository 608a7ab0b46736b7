Imports System.Math 'Visual basic.net

Module Myfunctions
    Function daysinmonth(ByVal month)
        'A function to return the number of days in current month
        If month = 2 Then
            ' 28.25 spreads the leap day over four years.
            Return 28.25
        ElseIf month = 4 Or month = 6 Or month = 9 Or month = 11 Then
            Return 30
        Else
            Return 31
        End If
    End Function
    Function CalcTaylor(ByVal c)
        Dim b = 0
        Dim diff As Double = 100
        For x As Integer = 1 To diff Step 2
            'Calculate the summation (loop) that sums up each term of the complementary error function for a given x
            Dim term As Double = (1 / x ^ 2) * Math.Exp(-(x * x * c)) 'The math namespace uses math.e
            ' Only odd terms are summed. The loop ends at the first term under 1e-6, or after x =
            ' 99.
            If term < 0.000001 Then Exit For
            b = b + term
        Next
        Return b
    End Function
    Function failstats(ByVal demand() As Double, ByVal supplied() As Double) As Double()
        'This function calculates the failure statistics based on the demand array and the supplied ()
        Dim length As Integer, intensityA As Double, tempaccumcount As Integer
        Dim tempaccumpop As Double
        Dim definingarray() As Double
        length = 0
        ' Runs are counted from index 1, so more than 1000 runs overflow these arrays.
        Dim arraycount(1000) As Integer
        Dim poparray(1000) As Double
        Dim previousfailed As Boolean = False
        ' Indices 0 through 16070 are read, so both arrays need at least 16071 days. Runs are
        ' stored from index 1.
        For count As Integer = 0 To 16070
            If supplied(count) < demand(count) Then
                If previousfailed = True Then
                    arraycount(length) = arraycount(length) + 1
                    poparray(length) = poparray(length) + demand(count) - supplied(count)
                Else
                    length += 1
                    arraycount(length) = 1
                    poparray(length) = demand(count) - supplied(count)
                    previousfailed = True
                End If
            Else
                previousfailed = False
            End If
        Next
        'calculate the frequency (count/total). each count corresponds to number of n-year months
        tempaccumcount = 0
        tempaccumpop = 0
        For y As Integer = 1 To length
            tempaccumcount = tempaccumcount + arraycount(y)
            tempaccumpop = tempaccumpop + poparray(y)
        Next
        ' With no shortfall months, length is 0 and both averages come out NaN. Runs of 2 and 4
        ' months give an intensity of 3.
        intensityA = tempaccumcount / length
        tempaccumpop = tempaccumpop / tempaccumcount
        ' Slot 0 stays zero. Slot 1 holds the run count, slot 2 months per run, slot 3 shortfall
        ' per failed month.
        definingarray = New Double(3) {}
        definingarray(1) = length
        definingarray(2) = intensityA
        definingarray(3) = tempaccumpop
        Return definingarray
    End Function
    Function Interp(ByVal independent As Double(), ByVal dependent As Double(), ByVal count As Integer, ByVal xval As Double)
        Dim xm, xn, ym, yn, interpvalue As Double
        For x As Integer = 0 To count - 1
            ' Rows 0 to count - 1 are read, independent values ascending. At or below the first
            ' row the first value is returned, above the last row the last value. Between (1,10)
            ' and (2,20), 1.5 gives 15.
            If xval <= independent(x) Then
                If x = 0 Then
                    interpvalue = dependent(x)
                    Exit For
                Else
                    xn = independent(x)
                    xm = independent(x - 1)
                    yn = dependent(x)
                    ym = dependent(x - 1)
                    interpvalue = ym + (xval - xm) * ((yn - ym) / (xn - xm))
                    Exit For
                End If
            ElseIf x = count - 1 Then
                interpvalue = dependent(x)
            End If
        Next
        Return interpvalue
    End Function

End Module
