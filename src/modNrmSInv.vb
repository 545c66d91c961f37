''' <summary>
''' Approximates the inverse standard normal CDF, mapping a probability p to z. It uses one rational
''' function for the central range and a mirrored one for both tails, split at 0.02425 and 0.97575.
''' </summary>
Module modNrmSInv
    ''' <summary>
    ''' No return type is declared, so the Double z comes back as Object.
    ''' </summary>
    Public Function CalculateNrmSInv(ByVal p As Double)
        ' In VB.NET this declares all three variables as Double.
        Dim q, t, z As Double

        ' A p of exactly 0 or 1 passes this check and reaches a tail branch, where Log of 0 gives
        ' infinity.
        If p < 0 Or p > 1 Then
            Err.Raise(vbObjectError, , "NormSInv: Argument out of range.")
        ElseIf p < 0.02425 Then
            ' p = 0.01 gives q = sqrt(9.2103), about 3.035.
            q = Math.Sqrt(-2 * Math.Log(p))
            z = (((((-7.78489400243029 / 1000 * q - 0.322396458041136) * q - 2.400758277161838) * q - 2.549732539343734) * q + 4.374664141464968) * q + 2.938163982698783) / ((((7.78469570904146 / 1000 * q + 0.32246712907004) * q + 2.445134137142996) * q + 3.754408661907416) * q + 1)
        ElseIf p <= 0.97575 Then
            ' p = 0.5 gives q = 0 and so z = 0, because the numerator is multiplied by q.
            q = p - 0.5
            t = q * q
            z = (((((-3.969683028665376 * 10 ^ 1 * t + 2.209460984245205 * 10 ^ 2) * t - 2.759285104469687 * 10 ^ 2) * t + 1.38357751867269 * 10 ^ 2) * t - 3.066479806614716 * 10 ^ 1) * t + 2.506628277459239) * q / (((((-5.447609879822406 * 10 ^ 1 * t + 1.615858368580409 * 10 ^ 2) * t - 1.556989798598866 * 10 ^ 2) * t + 6.680131188771972 * 10 ^ 1) * t - 1.328068155288572 * 10 ^ 1) * t + 1)
        Else
            ' Mirrors the lower tail by using 1 - p and negating the ratio, so z(1 - p) = -z(p)
            ' for p below 0.02425.
            q = Math.Sqrt(-2 * Math.Log(1 - p))
            z = -(((((-7.78489400243029 / 1000 * q - 0.322396458041136) * q - 2.400758277161838) * q - 2.549732539343734) * q + 4.374664141464968) * q + 2.938163982698783) / ((((7.78469570904146 / 1000 * q + 0.32246712907004) * q + 2.445134137142996) * q + 3.754408661907416) * q + 1)
        End If

        Return z
    End Function
End Module
