' Computes European option prices, expiry profit and sensitivities in closed form, all built on
' one normal-density helper and one polynomial approximation of the cumulative normal. Each
' pricing or greek function recomputes d1, and d2 where needed, from its own inputs. Each picks
' its call or put branch by a case-sensitive "C" or "P" flag and returns 0 for any other flag. ISD
' inverts GBlackScholes by Newton steps that divide by GVega, so a change to either formula
' changes ISD's result.
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.Runtime.CompilerServices

Module ModuleOP

    Const Pi As Double = 3.14159265358979

    Function Max(x As Double, y As Double) As Double
        Return Math.Max(x, y)
    End Function

    Function Min(x As Double, y As Double) As Double
        Return Math.Min(x, y)
    End Function

    Function ND(x As Double) As Double
        Return 1 / Math.Sqrt(2 * Pi) * Math.Exp(-x * x / 2)
    End Function

    'Cumulative normal distribution function
    Function CND(x As Double) As Double
        ' Evaluates a five-term polynomial in K = 1/(1 + 0.2316419*|x|) times the density at |x|,
        ' giving the value for |x|, then reflects it for negative x. At x=0, K=1, the coefficients
        ' sum to about 1.2533 and ND(0) is about 0.3989, so the result is about 0.5.
        Dim L As Double, K As Double, w As Double, b As Double, c As Double, d As Double, e As Double

        b = 0.31938153
        c = -0.356563782
        d = 1.781477937
        e = -1.821255978
        w = 1.330274429

        L = Math.Abs(x)
        K = 1.0 / (1.0 + 0.2316419 * L)
        CND = 1.0 - ND(L) * (b * K + c * Math.Pow(K, 2) + d * Math.Pow(K, 3) + e * Math.Pow(K, 4) + w * Math.Pow(K, 5))

        If x < 0 Then
            CND = 1.0 - CND
        End If
    End Function

    ''' <summary>
    ''' Profit at expiry net of the premium. Any sellbuyflag other than "b" is treated as a sale.
    ''' With s=110, x=100 and premium=3, a bought call gives 7, a sold call -7, a bought put -3 and
    ''' a sold put 3.
    ''' </summary>
    Function payoff(callputflag As String, sellbuyflag As String, s As Double, x As Double, premium As Double) As Double
        If callputflag = "C" Then
            If sellbuyflag = "b" Then
                Return Max(s - x - premium, -premium)
            Else
                Return Min(x - s + premium, premium)
            End If
        ElseIf callputflag = "P" Then
            If sellbuyflag = "b" Then
                Return Max(x - s - premium, -premium)
            Else
                Return Min(s - x + premium, premium)
            End If
        Else
            Return 0
        End If
    End Function

    Function GRho(callputflag As String, s As Double, x As Double, T As Double, R As Double, b As Double, v As Double) As Double
        Dim d1 As Double = (Math.Log(s / x) + (b + v * v / 2) * T) / (v * Math.Sqrt(T))
        Dim d2 As Double = d1 - v * Math.Sqrt(T)

        If callputflag = "C" Then
            Return T * x * Math.Exp(-R * T) * CND(d2)
        ElseIf callputflag = "P" Then
            Return -T * x * Math.Exp(-R * T) * CND(-d2)
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Here d1 uses R - b as the drift and s is discounted by exp(-b*T), so b acts as a yield
    ''' rather than as the carry GBlackScholes takes; GDelta, GGamma and GTheta share this form.
    ''' </summary>
    Function GVega(s As Double, x As Double, T As Double, R As Double, b As Double, v As Double) As Double
        Dim d1 As Double = (Math.Log(s / x) + (R - b + v * v / 2) * T) / (v * Math.Sqrt(T))

        Return s * Math.Exp(-b * T) * ND(d1) * Math.Sqrt(T)
    End Function


    ''' <summary>
    ''' Newton iteration on volatility, starting at sqrt(|ln(s/x) + R*T| * 2 / T), or 0.2 when that is 0. With s=110,
    ''' x=100, R=0 and T=0.5 the start is about 0.6175. It stops within 0.001 of cm or after 100
    ''' steps. Passing b=0 prices s as a futures price.
    ''' </summary>
    Function ISD(callputflag As String, s As Double, x As Double, T As Double, R As Double, cm As Double) As Double
        Dim SD As Double = Math.Sqrt(Math.Abs(Math.Log(s / x) + R * T) * 2 / T)
        If SD = 0 Then SD = 0.2
        Dim Precision As Double = 0.001

        Dim cv As Double = GBlackScholes(callputflag, s, x, T, R, 0, SD)
        ' Passing R as b makes GVega's drift zero and its discount exp(-R*T), which is the slope
        ' with respect to v of the b=0 price computed above.
        Dim vega As Double = GVega(s, x, T, R, R, SD)

        Dim count As Integer = 0
        While Math.Abs(cm - cv) > Precision AndAlso count < 100
            SD -= (cv - cm) / vega
            cv = GBlackScholes(callputflag, s, x, T, R, 0, SD)
            vega = GVega(s, x, T, R, R, SD)
            count += 1
        End While

        ' NaN also lands on 0.2, because every comparison with NaN is false; a zero vega turns the
        ' step into an infinity and ends here.
        If SD >= 0 AndAlso SD <= 100 Then
            Return SD
        Else
            Return 0.2
        End If
    End Function

    ''' <summary>
    ''' Here b is the cost of carry: b=R gives the plain stock model and b=0 the futures model. With
    ''' s=x and b=0, d2 = -d1, so call and put both equal s*exp(-R*T)*(N(d1) - N(-d1)).
    ''' </summary>
    Function GBlackScholes(callputflag As String, s As Double, x As Double, T As Double, R As Double, b As Double, v As Double) As Double
        Dim d1 As Double = (Math.Log(s / x) + (b + v * v / 2) * T) / (v * Math.Sqrt(T))
        Dim d2 As Double = d1 - v * Math.Sqrt(T)

        If callputflag = "C" Then
            Return s * Math.Exp((b - R) * T) * CND(d1) - x * Math.Exp(-R * T) * CND(d2)
        ElseIf callputflag = "P" Then
            Return x * Math.Exp(-R * T) * CND(-d2) - s * Math.Exp((b - R) * T) * CND(-d1)
        Else
            Return 0
        End If
    End Function


    ''' <summary>
    ''' The put value is the call value minus exp(-b*T), so with b=0 a call delta of 0.6 pairs with
    ''' a put delta of -0.4.
    ''' </summary>
    Function GDelta(callputflag As String, s As Double, x As Double, T As Double, R As Double, b As Double, v As Double) As Double

        Dim d1 As Double = (Math.Log(s / x) + (R - b + v * v / 2) * T) / (v * Math.Sqrt(T))

        If callputflag = "C" Then
            Return Math.Exp(-b * T) * CND(d1)
        ElseIf callputflag = "P" Then
            Return Math.Exp(-b * T) * (CND(d1) - 1)
        Else
            Return 0
        End If
    End Function

    Function GGamma(s As Double, x As Double, T As Double, R As Double, b As Double, v As Double) As Double
        Dim d1 As Double = (Math.Log(s / x) + (R - b + v * v / 2) * T) / (v * Math.Sqrt(T))

        Return Math.Exp(-b * T) * ND(d1) / (s * v * Math.Sqrt(T))
    End Function

    Function GTheta(callputflag As String, s As Double, x As Double, T As Double, R As Double, b As Double, v As Double) As Double
        Dim d1 As Double = (Math.Log(s / x) + (R - b + v * v / 2) * T) / (v * Math.Sqrt(T))
        Dim d2 As Double = d1 - v * Math.Sqrt(T)

        If callputflag = "C" Then
            Return -s * Math.Exp(-b * T) * ND(d1) * v / (2 * Math.Sqrt(T)) + b * s * Math.Exp(-b * T) * CND(d1) - R * x * Math.Exp(-R * T) * CND(d2)
        ElseIf callputflag = "P" Then
            Return -s * Math.Exp(-b * T) * ND(d1) * v / (2 * Math.Sqrt(T)) - b * s * Math.Exp(-b * T) * CND(-d1) + R * x * Math.Exp(-R * T) * CND(-d2)
        Else
            Return 0
        End If
    End Function

End Module
