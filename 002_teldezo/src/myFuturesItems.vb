' Holds one instrument's market snapshot and trading bookkeeping as public fields with no logic.
' It covers identity and names, times, daily prices and limits, ten bid and ask levels, volume and
' open-interest counters, order-number slots, neighbouring strike codes, implied volatility, delta
' and own position counts. Each field starts at its type's default, Nothing for strings and 0 for
' numbers, so a 0 cannot be told apart from a value never set.
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.Runtime.CompilerServices

Public Class myFuturesItems
    Public 代碼 As String
    Public 中文名稱 As String
    Public 中文名稱2 As String
    Public 中文名稱3 As String
    Public 類別 As String
    ''' <summary>
    ''' Times and dates are strings, so comparing or sorting them depends on the text format written
    ''' into them.
    ''' </summary>
    Public 系統時間 As String
    Public 系統時間2 As String
    Public 系統時間3 As String
    Public 成交時間 As String
    Public 成交時間2 As String
    Public 成交時間3 As String
    Public 漲跌 As Double
    Public 開盤價 As Double
    Public 最高價 As Double
    Public 最低價 As Double
    Public 昨收 As Double
    Public 昨量 As Integer
    Public 參考價 As Double
    Public 漲停價 As Double
    Public 跌停價 As Double
    Public 內外盤 As Integer
    Public 月份 As String
    Public 累買成筆 As Integer
    Public 累賣成筆 As Integer
    Public 累買成口 As Integer
    Public 累賣成口 As Integer
    Public 委買筆 As Integer
    Public 委賣筆 As Integer
    Public 委買口 As Integer
    Public 委賣口 As Integer
    Public 未平倉量 As Integer
    Public 昨未平倉量 As Integer
    Public 結算價 As Double
    Public 交易日期 As String
    Public 開盤時間 As String
    Public 收盤時間 As String
    Public 股期現貨代號 As String
    Public 試搓成交價 As Double
    Public 試搓成交量 As Integer
    Public 試搓漲跌 As Double
    Public 衍生買價 As Double
    Public 衍生買量 As Integer
    Public 衍生賣價 As Double
    Public 衍生賣量 As Integer
    Public 買價 As Double
    Public 買量 As Integer
    Public 賣價 As Double
    Public 賣量 As Integer
    Public 前買價 As Double
    Public 前賣價 As Double
    ''' <summary>
    ''' Each depth level is a separately named field rather than an array element, so code that
    ''' walks the book must name all ten levels.
    ''' </summary>
    Public 第一買價 As Double
    Public 第一賣價 As Double
    Public 第一買量 As Integer
    Public 第一賣量 As Integer
    Public 第二買價 As Double
    Public 第二賣價 As Double
    Public 第二買量 As Integer
    Public 第二賣量 As Integer
    Public 第三買價 As Double
    Public 第三賣價 As Double
    Public 第三買量 As Integer
    Public 第三賣量 As Integer
    Public 第四買價 As Double
    Public 第四賣價 As Double
    Public 第四買量 As Integer
    Public 第四賣量 As Integer
    Public 第五買價 As Double
    Public 第五賣價 As Double
    Public 第五買量 As Integer
    Public 第五賣量 As Integer
    Public 第六買價 As Double
    Public 第六賣價 As Double
    Public 第六買量 As Integer
    Public 第六賣量 As Integer
    Public 第七買價 As Double
    Public 第七賣價 As Double
    Public 第七買量 As Integer
    Public 第七賣量 As Integer
    Public 第八買價 As Double
    Public 第八賣價 As Double
    Public 第八買量 As Integer
    Public 第八賣量 As Integer
    Public 第九買價 As Double
    Public 第九賣價 As Double
    Public 第九買量 As Integer
    Public 第九賣量 As Integer
    Public 第十買價 As Double
    Public 第十賣價 As Double
    Public 第十買量 As Integer
    Public 第十賣量 As Integer
    Public 成交價 As Double
    Public 中價 As Double
    Public 成交量 As Integer
    Public 單量 As Integer
    Public 最佳十檔委買量 As Integer
    Public 最佳十檔委賣量 As Integer
    Public 揭示 As Integer
    Public 價格註記 As String
    Public gTrade代碼 As String
    Public CP As String
    Public OP對應小台代號 As String
    ''' <summary>
    ''' Order numbers are strings in lettered buy and sell pairs, A through E, and stay Nothing
    ''' until assigned.
    ''' </summary>
    Public A買單號 As String
    Public A賣單號 As String
    Public B買單號 As String
    Public B賣單號 As String
    Public C買單號 As String
    Public C賣單號 As String
    Public D買單號 As String
    Public D賣單號 As String
    Public E買單號 As String
    Public E賣單號 As String
    Public C估買 As Double
    Public C估賣 As Double
    Public P估買 As Double
    Public P估賣 As Double
    Public 三腳買 As Double
    Public 三腳賣 As Double
    ''' <summary>
    ''' Neighbouring strikes are linked by code strings rather than by object references.
    ''' </summary>
    Public 前一履約價代碼 As String
    Public 前二履約價代碼 As String
    Public 後一履約價代碼 As String
    Public 後二履約價代碼 As String
    Public BC_EXP As Double
    Public BP_EXP As Double
    Public SC_EXP As Double
    Public SP_EXP As Double
    Public LongC_EXP As Double
    Public ShortC_EXP As Double
    Public LongP_EXP As Double
    Public ShortP_EXP As Double
    ''' <summary>
    ''' These are separate from 買價 and 賣價, so storing a new bid or ask leaves them unchanged.
    ''' </summary>
    Public old_買價 As Double
    Public old_賣價 As Double
    Public 結算日 As String
    Public 隱含波動率 As Double
    Public Delta As Double
    ''' <summary>
    ''' MyOI_B and MyOI_S are separate fields from MyOI, so keeping the three consistent falls to
    ''' whatever code writes them.
    ''' </summary>
    Public MyOI As Integer
    Public 買次數 As Integer
    Public 賣次數 As Integer
    Public MyOI_B As Integer
    Public MyOI_S As Integer
    Public MyOI_Price As Double

End Class
