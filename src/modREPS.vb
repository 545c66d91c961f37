' Turns traffic and age into ten per-bin values. calculateREPS picks one of four fixed ten-entry
' coefficient tables by category and computes a total count of ADTT times 365 times age. It scales
' each coefficient by that count over 1000, halved, and returns the results as a ten-element
' Object array in which index i matches coefficient i.
Option Strict Off
Option Explicit On

Module modREPS
    'This function will calculate REPS
    Function calculateREPS(ByVal inputCategory As Integer, ByVal inputADTT As Double, ByVal inputAGE As Double)
        Dim j As Integer
        Dim inputREPS(9) As Object
        Dim arrayS(9) As Object
        ' Categories other than 1 to 4 match none of these blocks and leave arrayS unfilled.
        If inputCategory = 1 Then
            arrayS(0) = 0.96
            arrayS(1) = 4.23
            arrayS(2) = 15.81
            arrayS(3) = 38.02
            arrayS(4) = 56.11
            arrayS(5) = 124
            arrayS(6) = 204.96
            arrayS(7) = 483.1
            arrayS(8) = 732.28
            arrayS(9) = 1693.31
        End If

        If inputCategory = 2 Then
            arrayS(0) = 0.07
            arrayS(1) = 1.6
            arrayS(2) = 2.6
            arrayS(3) = 6.63
            arrayS(4) = 16.61
            arrayS(5) = 23.88
            arrayS(6) = 47.76
            arrayS(7) = 116.76
            arrayS(8) = 142.7
            arrayS(9) = 233.6
        End If

        If inputCategory = 3 Then
            arrayS(0) = 0.45
            arrayS(1) = 0.85
            arrayS(2) = 1.78
            arrayS(3) = 5.21
            arrayS(4) = 7.85
            arrayS(5) = 16.33
            arrayS(6) = 25.15
            arrayS(7) = 31.82
            arrayS(8) = 47.73
            arrayS(9) = 182.02
        End If

        If inputCategory = 4 Then
            arrayS(0) = 0.19
            arrayS(1) = 0.54
            arrayS(2) = 0.63
            arrayS(3) = 1.78
            arrayS(4) = 3.52
            arrayS(5) = 4.16
            arrayS(6) = 9.69
            arrayS(7) = 41.82
            arrayS(8) = 68.27
            arrayS(9) = 57.07
        End If

        Dim aaa As Double
        ' Example: ADTT 100 and age 20 give 100*365*20 = 730000, so category 1 index 0 becomes
        ' 0.96*730000/1000/2 = 350.4.
        aaa = inputADTT * 365 * inputAGE
        For j = 0 To 9
            inputREPS(j) = ((arrayS(j) * aaa) / 1000) / 2
        Next j
        calculateREPS = inputREPS
    End Function
End Module
