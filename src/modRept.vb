' Follows the same scheme as calculateREPS but with its own four ten-entry coefficient tables. The
' category picks a table, and ADTT times 365 times age gives a total count. Each of the ten
' returned Object entries is a coefficient times that count, divided by 1000 and then by 2.
Option Strict Off
Option Explicit On

Module modREPT
    'This function will calculate REPT
    Function calculateREPT(ByVal inputCategory As Integer, ByVal inputADTT As Double, ByVal inputAGE As Double)
        Dim j As Integer
        Dim inputREPS(9) As Object
        Dim arrayS(9) As Object
        If inputCategory = 1 Then
            arrayS(0) = 4.19
            arrayS(1) = 69.59
            arrayS(2) = 68.48
            arrayS(3) = 39.18
            arrayS(4) = 57.1
            arrayS(5) = 75.02
            arrayS(6) = 139.3
            arrayS(7) = 85.59
            arrayS(8) = 31.9
            ' This last coefficient is zero, so category 1 returns 0 at index 9 for any finite
            ' inputs.
            arrayS(9) = 0
        End If

        If inputCategory = 2 Then
            arrayS(0) = 1.16
            arrayS(1) = 7.76
            arrayS(2) = 38.79
            arrayS(3) = 54.76
            arrayS(4) = 44.43
            arrayS(5) = 30.74
            arrayS(6) = 45.0
            arrayS(7) = 59.25
            arrayS(8) = 91.15
            arrayS(9) = 47.01
        End If

        If inputCategory = 3 Then
            arrayS(0) = 1.19
            arrayS(1) = 2.91
            arrayS(2) = 8.01
            arrayS(3) = 21.31
            arrayS(4) = 56.25
            arrayS(5) = 103.63
            arrayS(6) = 121.22
            arrayS(7) = 72.54
            arrayS(8) = 85.94
            arrayS(9) = 99.34
        End If

        If inputCategory = 4 Then
            arrayS(0) = 0.57
            arrayS(1) = 1.07
            arrayS(2) = 1.79
            arrayS(3) = 3.03
            arrayS(4) = 3.52
            arrayS(5) = 20.31
            arrayS(6) = 78.19
            arrayS(7) = 109.54
            arrayS(8) = 95.79
            arrayS(9) = 71.16
        End If

        Dim aaa As Double
        ' Example: ADTT 100, age 20 and category 2 give 730000, and index 2 becomes
        ' 38.79*730000/1000/2 = 14158.35.
        aaa = inputADTT * 365 * inputAGE
        For j = 0 To 9
            inputREPS(j) = ((arrayS(j) * aaa) / 1000) / 2
        Next j
        calculateREPT = inputREPS
    End Function
End Module
