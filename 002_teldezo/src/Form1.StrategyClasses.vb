' Declares the nested data classes that Form1 uses to hold strategy settings, per-row order state,
' position tallies and trade fill records. They are plain holders with public fields; 加碼策略Class is
' the only one with methods, two averages over its recorded numbers. 加碼策略Class and 減碼策略Class keep
' parallel ten-slot arrays, so values and their WinForms controls line up by row index. The other
' strategy classes hold one set of scalar settings, such as switches, radio-button flags with
' their limits, and an order time.
Partial Public Class Form1
    Inherits Form

    Partial Public Class 加碼策略Class
        ''' <summary>
        ''' Each array declared with (9) has ten slots, 0 through 9, and one index means the same
        ''' row in every array, including the control arrays below. Code that adds a row must size
        ''' every array to match.
        ''' </summary>
        Public 買賣權(9) As String
        Public 檔位(9) As String
        Public 買賣(9) As String
        Public 價位(9) As String
        ''' <summary>
        ''' Both averaging methods read only recordedNumbers. Values are kept in insertion order,
        ''' and GetRecentAverage relies on that order to find the latest entries.
        ''' </summary>
        Public recordedNumbers As New List(Of Decimal)
        Public recordedTime As New List(Of Date)
        Public 委託時間(9) As Date
        Public 已跑完(9) As Boolean
        Public 口數(9) As Integer
        Public 間隔秒(9) As Integer
        Public 下單次數(9) As Integer
        Public 保證金(9) As Integer
        Public 倒數計時(9) As String
        Public 已跑次數(9) As String
        Public 狀態ButtonList(9) As Button
        Public 買賣權CBList(9) As ComboBox
        Public 檔位CBList(9) As ComboBox
        Public 買賣CBList(9) As ComboBox
        Public 價位CBList(9) As ComboBox
        Public 口數NumUpDownList(9) As NumericUpDown
        Public 間隔秒NumUpDownList(9) As NumericUpDown
        Public 下單次數NumUpDownList(9) As NumericUpDown
        Public 保證金NumUpDownList(9) As NumericUpDown
        Public 倒數計時NumUpDownList(9) As NumericUpDown
        Public 已跑次數NumUpDownList(9) As NumericUpDown
        Public 狀態備註TextBoxList(9) As TextBox

        ''' <summary>
        ''' Skips all but the last n entries and averages them. For example, values 10, 20, 30, 40
        ''' with n = 2 skip 2 and average 30 and 40, giving 35. If n is larger than the count,
        ''' Max(0, …) keeps every entry. If n is zero or less, q is empty and Average throws.
        ''' </summary>
        Function GetRecentAverage(n As Integer) As Double
            If recordedNumbers.Count = 0 Then Return 0
            Dim q = recordedNumbers.Skip(Math.Max(0, recordedNumbers.Count - n)).ToList()
            Return Math.Round(q.Average(), 2)
        End Function
        ''' <summary>
        ''' Sorts ascending and averages the n smallest values regardless of when they were added.
        ''' For example, values 5, 1, 3 with n = 2 take 1 and 3, giving 2. Take returns all values
        ''' when n exceeds the count, and n of zero or less leaves nothing for Average.
        ''' </summary>
        Function GetLowestAverage(n As Integer) As Double
            If recordedNumbers.Count = 0 Then Return 0
            Dim a = recordedNumbers.OrderBy(Function(x) x).Take(n)
            Return Math.Round(a.Average(), 2)
        End Function
    End Class
    ''' <summary>
    ''' Mirrors 加碼策略Class row for row but has no recorded history and no averaging. It adds three
    ''' single, non-array settings.
    ''' </summary>
    Public Class 減碼策略Class
        Public 買賣權(9) As String
        Public 檔位(9) As String
        Public 買賣(9) As String
        Public 總開關 As Boolean
        Public 刪單秒數 As Integer
        Public 設定振幅 As Double
        Public 價位(9) As String
        Public 委託時間(9) As Date
        Public 已跑完(9) As Boolean
        Public 口數(9) As Integer
        Public 間隔秒(9) As Integer
        Public 下單次數(9) As Integer
        Public 保證金(9) As Integer
        Public 倒數計時(9) As String
        Public 已跑次數(9) As String
        Public 狀態ButtonList(9) As Button
        Public 買賣權CBList(9) As ComboBox
        Public 檔位CBList(9) As ComboBox
        Public 買賣CBList(9) As ComboBox
        Public 價位CBList(9) As ComboBox
        Public 口數NumUpDownList(9) As NumericUpDown
        Public 間隔秒NumUpDownList(9) As NumericUpDown
        Public 下單次數NumUpDownList(9) As NumericUpDown
        Public 保證金NumUpDownList(9) As NumericUpDown
        Public 倒數計時NumUpDownList(9) As NumericUpDown
        Public 已跑次數NumUpDownList(9) As NumericUpDown
        Public 狀態備註TextBoxList(9) As TextBox
    End Class
    Public Class 閃電清倉Class
        ''' <summary>
        ''' The string literal is implicitly converted to Date each time an instance is created.
        ''' This conversion needs Option Strict off and parses the text with the current culture.
        ''' </summary>
        Public 委託時間 As Date = "1911/01/01 08:45:00"
        Public 總開關 As Boolean
        Public 立即啟動 As Boolean
        Public 重啟總開關狀態 As String
        Public 價位 As String
        Public 口數 As Integer
        Public 秒數 As Integer
        Public 下限點數RB As Boolean
        Public 下限點數 As Double
        Public 下限檔位RB As Boolean
        Public 下限檔位 As String
        Public 下限履約價RB As Boolean
        Public 下限履約價 As String
        Public 上限點數RB As Boolean
        Public 上限點數 As Double
        Public 上限檔位RB As Boolean
        Public 上限檔位 As String
        Public 上限履約價RB As Boolean
        Public 上限履約價 As String
        Public 庫存BS As String
        Public 庫存CP As String
        Public 定時啟動1 As Boolean
        Public 定時啟動2 As Boolean
        Public 定時啟動3 As Boolean
        Public 預約時間1 As Date
        Public 預約時間2 As Date
        Public 預約時間3 As Date
        Public 完畢啟動 As Boolean
        Public 完畢啟動CP比值平衡法 As Boolean
        Public 完畢啟動Call總點數管控 As Boolean
        Public 完畢啟動Put總點數管控 As Boolean
        Public 完畢啟動保證金回收1 As Boolean
        Public 完畢啟動保證金回收2 As Boolean
        Public 完畢啟動雙賣建倉 As Boolean
        Public 完畢啟動穩步清倉 As Boolean
        Public 完畢啟動指定清倉1 As Boolean
        Public 完畢啟動指定清倉2 As Boolean
        Public 完畢啟動指定清倉3 As Boolean
        Public 完畢啟動雙買建倉 As Boolean
        Public AI智能 As Boolean
        Public AI智能下限 As Double
        Public AI智能上限 As Double
    End Class
    Public Class 加碼策略2Class
        Public 總開關 As Boolean
        Public 刪單秒數 As Integer
        Public 設定振幅 As Double
        ''' <summary>
        ''' Uses the same implicit string-to-Date default as 閃電清倉Class. The conversion runs per
        ''' instance.
        ''' </summary>
        Public 委託時間 As Date = "1911/01/01 08:45:00"
        Public 立即啟動 As Boolean
        Public 價位 As String
        Public 下限點數RB As Boolean
        Public 下限點數 As Double
        Public 下限檔位RB As Boolean
        Public 下限檔位 As String
        Public 上限點數RB As Boolean
        Public 上限點數 As Double
        Public 上限檔位RB As Boolean
        Public 上限檔位 As String
        Public 口數 As Integer
        Public 秒數 As Integer
        Public 保證金不足 As Boolean
        Public 保證金不足錢 As Integer
        Public 點數均高 As Boolean
        Public 點數均高點 As Double
        Public 保證金不足錢RB As Boolean
        Public 保證金不足趴RB As Boolean
        Public 保證金不足趴 As Integer
    End Class
    Public Class 減碼策略2Class
        Public 總開關 As Boolean
        Public 刪單秒數 As Integer
        Public 設定振幅 As Double
        Public 委託時間 As Date = "1911/01/01 08:45:00"
        Public 立即啟動 As Boolean
        Public 價位 As String
        Public 口數 As Integer
        Public 秒數 As Integer
        Public 不處理 As Boolean
        Public 不處理點 As Double
        Public 點數均低 As Boolean
        Public 點數均低點 As Double
    End Class

    ''' <summary>
    ''' Holds per-symbol position totals. Buy and sell lots and prices are stored separately next to
    ''' net figures, and nothing here keeps the two consistent.
    ''' </summary>
    Public Class symbol_OI_Class
        Public 買口數 As Integer
        Public 買價格 As Double
        Public 賣口數 As Integer
        Public 賣價格 As Double
        Public 總價格 As Double
        Public 淨口數 As Integer
        Public 淨總價格 As Double
        Public OI_BUY, OI_SEC As Integer ' lots and average price per side, as the position table (Form1.ReportsAndPositions.vb) sums them
        Public ave_price_BUY, ave_price_SEC As Double
    End Class

    ''' <summary>
    ''' Holds one fill record. The quantities and the time string are stored as given, with no
    ''' parsing or validation.
    ''' </summary>
    Public Class 凱基已成交單號Class
        Public 成交價 As Double
        Public 成交量 As Integer
        Public 成交時間 As String
        Public 買賣 As String
        Public 商品代碼 As String
        Public 總成交量 As Integer
        Public 剩餘量 As Integer
    End Class

End Class
