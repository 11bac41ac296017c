' Gives a rounded call or put delta and a call-only implied volatility under the plain stock
' model. It uses its own private cumulative-normal, pricing and vega helpers rather than
' ModuleOP's. CalculateImpliedVolatility calls BlackScholesOptionPrice and CalculateVega at each
' new guess, and nothing is kept between calls.
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.Runtime.CompilerServices

Module ModuleOP2

    Public Function CalculateDelta(CPFlag As String, StockPrice As Double, StrikePrice As Double, RiskFreeRate As Double, Volatility As Double, TimeToMaturity As Double) As Double
        Dim d1 As Double = (Math.Log(StockPrice / StrikePrice) + (RiskFreeRate + Math.Pow(Volatility, 2) / 2) * TimeToMaturity) / (Volatility * Math.Sqrt(TimeToMaturity))

        If CPFlag = "C" Then
            ' Rounded to four places, then divided by 100. At d1 = 0.35, N(d1) is about 0.6368, so
            ' the call gives 0.006368 and the put branch gives -0.003632.
            Return Math.Round(NormalDistribution(d1), 4) / 100
        ElseIf CPFlag = "P" Then
            Return Math.Round(NormalDistribution(d1) - 1, 4) / 100
        Else
            Return 0
        End If

    End Function

    Private Function NormalDistribution(x As Double) As Double
        Dim a As Double = 0.2316419
        Dim b1 As Double = 0.31938153
        Dim b2 As Double = -0.356563782
        Dim b3 As Double = 1.781477937
        Dim b4 As Double = -1.821255978
        Dim b5 As Double = 1.330274429

        Dim k As Double = 1.0 / (1.0 + a * Math.Abs(x))
        ' Squaring x in the density and taking |x| in k yields the value for |x|. The branch below
        ' reflects it for negative x, as ModuleOP.CND does.
        Dim cdf As Double = 1.0 - 1.0 / Math.Sqrt(2 * Math.PI) * Math.Exp(-Math.Pow(x, 2) / 2) * (b1 * k + b2 * Math.Pow(k, 2) + b3 * Math.Pow(k, 3) + b4 * Math.Pow(k, 4) + b5 * Math.Pow(k, 5))

        If x >= 0 Then
            Return cdf
        Else
            Return 1 - cdf
        End If
    End Function


    Public Function CalculateImpliedVolatility(OptionPrice As Double, StockPrice As Double, StrikePrice As Double, RiskFreeRate As Double, TimeToMaturity As Double) As Double
        Dim epsilon As Double = 0.0001 '精度
        Dim maxIterations As Integer = 1000
        Dim newPrice As Double
        Dim newVolatility As Double = 0.2 ' 初始估計波動率

        ' 0 To maxIterations runs up to 1001 Newton steps. BlackScholesOptionPrice prices a call,
        ' so OptionPrice is matched against call prices.
        For i As Integer = 0 To maxIterations
            newPrice = BlackScholesOptionPrice(newVolatility, StockPrice, StrikePrice, RiskFreeRate, TimeToMaturity)
            Dim vega As Double = CalculateVega(newVolatility, StockPrice, StrikePrice, RiskFreeRate, TimeToMaturity)
            Dim priceError As Double = OptionPrice - newPrice

            If Math.Abs(priceError) < epsilon Then
                Return newVolatility
            End If

            newVolatility += priceError / vega
        Next

        ' Without convergence the last guess is returned as it stands, which can be negative or
        ' very large; only NaN falls back to the 0.2 start.
        If Double.IsNaN(newVolatility) Then
            Return 0.2
        Else
            Return newVolatility
        End If

    End Function

    Private Function BlackScholesOptionPrice(volatility As Double, StockPrice As Double, StrikePrice As Double, RiskFreeRate As Double, TimeToMaturity As Double) As Double
        Dim d1 As Double = (Math.Log(StockPrice / StrikePrice) + (RiskFreeRate + Math.Pow(volatility, 2) / 2) * TimeToMaturity) / (volatility * Math.Sqrt(TimeToMaturity))
        Dim d2 As Double = d1 - volatility * Math.Sqrt(TimeToMaturity)

        Dim nd1 As Double = NormalDistribution(d1)
        Dim nd2 As Double = NormalDistribution(d2)

        Return StockPrice * nd1 - StrikePrice * Math.Exp(-RiskFreeRate * TimeToMaturity) * nd2
    End Function

    Private Function CalculateVega(volatility As Double, StockPrice As Double, StrikePrice As Double, RiskFreeRate As Double, TimeToMaturity As Double) As Double
        Dim d1 As Double = (Math.Log(StockPrice / StrikePrice) + (RiskFreeRate + Math.Pow(volatility, 2) / 2) * TimeToMaturity) / (volatility * Math.Sqrt(TimeToMaturity))
        Return StockPrice * Math.Sqrt(TimeToMaturity) * Math.Exp(-Math.Pow(d1, 2) / 2) / Math.Sqrt(2 * Math.PI)
    End Function

End Module
