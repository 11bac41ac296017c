' Builds and drives the option-chain part of the main form. find_OP_ContractNew turns a
' comma-separated contract list into a de-duplicated, ordered list of call series codes. DosubOP
' takes one prefix-and-month choice and fills one grid row per strike with its call and put codes.
' It also registers each code in Symbol, restores saved open interest from LoadMyOI_Dic,
' subscribes quotes through quote1 and then starts the form's timers. The checkbox handlers switch
' between simulated and real ordering, which wipes per-symbol position state, and mark a stop on
' ordering by the log box's color.
Option Explicit On
Imports System.Windows.Forms.DataVisualization.Charting
Imports HtmlAgilityPack
Imports System.Threading
Imports Telegram.Bot
Imports System.Xml.Serialization


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filled by DosubOP with the five-character strike taken from each token, once per new grid
    ''' row, so it follows the grid's row order.
    ''' </summary>
    Public 選擇權履約價ArrayList As New ArrayList
    ''' <summary>
    ''' Mirrors SimOrderCheckBox; it is set on every change, even before LoadFinish.
    ''' </summary>
    Public 虛擬checkbox As Boolean

    ''' <summary>
    ''' Cleared, together with the order grid, whenever simulated ordering is toggled after loading.
    ''' </summary>
    Dim OrderNo_Dic As New Dictionary(Of String, OrderNoDicClass)
    ''' <summary>
    ''' Keyed by full contract code; DosubOP copies MYOI, MYOI_B and MYOI_S from here into Symbol
    ''' when the code matches.
    ''' </summary>
    Dim LoadMyOI_Dic As New Dictionary(Of String, loadMyOI_Class)

    ''' <summary>
    ''' Used by DosubOP to fetch last prices and to subscribe the selected month's contracts.
    ''' </summary>
    Private WithEvents quote1 As Intelligence.QuoteCom

    ''' <summary>
    ''' Returns "" when no call token passes the filters; otherwise returns comma-joined codes, each
    ''' built from 月份英轉數Week of the token's last two characters, an option digit and a side digit.
    ''' </summary>
    Public Function find_OP_ContractNew(ByVal str As String) As String
        Dim OP_ContractArrary() As String
        Dim op_contract As String
        Dim op_contract_temp_dic As New Dictionary(Of String, Boolean)


        OP_ContractArrary = Split(str, ",")

        ' Only these three-character prefixes are accepted, on top of the length-10 and not-"F"
        ' checks.
        Dim allowedTX As New HashSet(Of String) From {"TX1", "TX2", "TXO", "TX4", "TX5", "TXU", "TXV", "TXX", "TXY", "TXZ"}

        For Each o In OP_ContractArrary
            If Mid(o, 1, 2) = "TX" AndAlso Mid(o, 3, 1) <> "F" AndAlso Len(o) = 10 AndAlso allowedTX.Contains(Mid(o, 1, 3)) Then '台指選
                If CP_Check(o) = "C" Then 'Call
                    Dim str_STRIKE_PRICE As String
                    str_STRIKE_PRICE = Mid(o, 3, 1)
                    ' Side digit is "5" for the U, V, X, Y and Z prefixes and "3" for every other
                    ' accepted prefix, so every code ends in 3 or 5.
                    Dim SideType As String = "3"
                    If {"U", "V", "X", "Y", "Z"}.Contains(str_STRIKE_PRICE) Then
                        SideType = "5"
                    End If
                    Dim tOption = str_STRIKE_PRICE
                    ' Prefixes 1, 2, 4 and 5 keep their own character; O and X both give "3".
                    ' Example: a TXU call gives digit "1" and side "5", so its code ends in "15";
                    ' a TXO call ends in "33".
                    Select Case str_STRIKE_PRICE
                        Case "O"
                            tOption = "3"
                        Case "U"
                            tOption = "1"
                        Case "V"
                            tOption = "2"
                        Case "X"
                            tOption = "3"
                        Case "Y"
                            tOption = "4"
                        Case "Z"
                            tOption = "5"
                    End Select
                    op_contract = 月份英轉數Week(Mid(o, 9, 2)) & tOption & SideType
                    ' A code can come from many strikes of the same series, so the dictionary
                    ' keeps one copy.
                    If op_contract_temp_dic.ContainsKey(op_contract) = False Then
                        op_contract_temp_dic.Add(op_contract, True)
                    End If
                End If
            End If
        Next

        Dim rtn As ArrayList
        rtn = New ArrayList

        For Each x In op_contract_temp_dic.Keys
            rtn.Add(x)
        Next

        Dim rtn_string As String
        ' Empty input or no matching calls skips the sorting and returns an empty string.
        If rtn.Count = 0 Then
            find_OP_ContractNew = ""
        Else
            Dim list As New List(Of String)
            For Each item In rtn
                list.Add(CStr(item))
            Next

            ' 1. 先依「年月（YYYYMM）」分組
            Dim grouped As New Dictionary(Of String, List(Of String))
            For Each item In list
                ' Groups on the first seven characters, while lines below parse characters 1–4 as
                ' year and 5–6 as month, so each code must start with a valid year and month or
                ' CInt/DateTime will throw.
                Dim monthKey = Mid(item, 1, 7) ' 取前 7 位
                If Not grouped.ContainsKey(monthKey) Then
                    grouped(monthKey) = New List(Of String)
                End If
                grouped(monthKey).Add(item)
            Next

            ' 2. 對每個月份分組分類：3 結尾 vs 5 結尾
            Dim finalList As New List(Of String)
            ' Groups are visited in ascending string order of their keys.
            For Each monthKey In grouped.Keys.OrderBy(Function(x) x)
                Dim year As Integer = CInt(Mid(monthKey, 1, 4))
                Dim month As Integer = CInt(Mid(monthKey, 5, 2))
                Dim firstDay As New DateTime(year, month, 1)
                ' Example: a month whose 1st falls on a Thursday is special, so its "5" codes are
                ' output before its "3" codes; in other months "3" comes first.
                Dim bIsSpecialMonth = (firstDay.DayOfWeek = DayOfWeek.Thursday OrElse firstDay.DayOfWeek = DayOfWeek.Friday)

                Dim groupList = grouped(monthKey)
                Dim threeEnd As List(Of String) = groupList.Where(Function(s) s.EndsWith("3")).ToList()
                Dim fiveEnd As List(Of String) = groupList.Where(Function(s) s.EndsWith("5")).ToList()

                ' 按月份順序輸出：先 3，再 5；依 bIsSpecialMonth 決定跨月順序
                If bIsSpecialMonth Then
                    finalList.AddRange(fiveEnd.OrderBy(Function(s) s))
                    finalList.AddRange(threeEnd.OrderBy(Function(s) s))
                Else
                    finalList.AddRange(threeEnd.OrderBy(Function(s) s))
                    finalList.AddRange(fiveEnd.OrderBy(Function(s) s))
                End If
            Next

            rtn.Clear()
            For Each item In finalList
                rtn.Add(item)
            Next
            rtn_string = String.Join(",", rtn.ToArray)

            find_OP_ContractNew = rtn_string
        End If

    End Function

    Public Sub DosubOP(str As String, MyMonth As String)
        Dim OP_ContractArrary() As String
        Dim MyMonthArray() As String

        ' MyMonth must hold a "-"; part 0 is the three-character prefix to match and part 1 feeds
        ' the call and put month-code lookups.
        MyMonthArray = Split(MyMonth, "-")
        近月英C = C月份數轉英(MyMonthArray(1))
        近月英P = P月份數轉英(MyMonthArray(1))


        Dim thisMonthRow As String
        thisMonthRow = ""

        OP_ContractArrary = Split(str, ",")
        Dim thisKey As New Dictionary(Of String, String)

        For Each o In OP_ContractArrary
            ' Keeps only length-10 tokens with the chosen prefix.
            If Mid(o, 1, 3) = MyMonthArray(0) AndAlso Len(o) = 10 Then
                Dim token As String = o
                If Mid(token, 1, 3) <> MyMonthArray(0) Then Continue For '只顯示TXO

                ' Keeps only tokens whose last two characters equal the call or put month code;
                ' each kept token is appended to thisMonthRow with a trailing comma.
                If ((Strings.Right(token, 2) = 近月英C) OrElse (Strings.Right(token, 2) = 近月英P)) Then '只顯示當月和下月第三個週三
                    thisMonthRow = thisMonthRow & token & ","
                    ' Characters 4–8 are the strike; thisKey makes sure each strike gets exactly
                    ' one grid row, whichever of call or put arrives first.
                    If thisKey.ContainsKey(Mid(token, 4, 5)) = False Then
                        DataGridView1.Rows.Add(1)
                        thisKey.Add(Mid(token, 4, 5), "")
                        DataGridView1.Rows(DataGridView1.RowCount - 1).Cells("履約價").Value = Mid(token, 4, 5)
                        選擇權履約價ArrayList.Add(Mid(token, 4, 5))
                    End If

                    If CP_Check(token) = "C" Then
                        'Call 型態
                        For i As Integer = 0 To DataGridView1.RowCount - 1
                            ' No Exit For here, so every row with this strike receives the call
                            ' code.
                            If Mid(token, 4, 5) = CStr(DataGridView1.Rows(i).Cells("履約價").Value) Then DataGridView1.Rows(i).Cells("代碼_C").Value = token
                        Next
                        HandCallSymbolComboBox.Items.Add(token)
                        If Symbol.ContainsKey(token) = False Then
                            Dim test As New myFuturesItems
                            Symbol.Add(token, test)
                        End If
                        ' Restores saved open interest only for codes present in LoadMyOI_Dic;
                        ' others keep the values of their existing or new Symbol entry.
                        If LoadMyOI_Dic.ContainsKey(token) Then
                            Symbol(token).MyOI = LoadMyOI_Dic(token).MYOI
                            Symbol(token).MyOI_B = LoadMyOI_Dic(token).MYOI_B
                            Symbol(token).MyOI_S = LoadMyOI_Dic(token).MYOI_S
                        End If

                    End If

                    If CP_Check(token) = "P" Then
                        'PUT 型態
                        For i As Integer = 0 To DataGridView1.RowCount - 1
                            ' For puts the combo box, Symbol entry and saved open interest are
                            ' handled inside the row match, and Exit For stops at the first
                            ' matching row.
                            If Mid(token, 4, 5) = CStr(DataGridView1.Rows(i).Cells("履約價").Value) Then
                                DataGridView1.Rows(i).Cells("代碼_P").Value = token
                                HandPutSymbolComboBox.Items.Add(token)
                                If Symbol.ContainsKey(token) = False Then
                                    Dim test As New myFuturesItems
                                    Symbol.Add(token, test)
                                End If
                                If LoadMyOI_Dic.ContainsKey(token) Then
                                    Symbol(token).MyOI = LoadMyOI_Dic(token).MYOI
                                    Symbol(token).MyOI_B = LoadMyOI_Dic(token).MYOI_B
                                    Symbol(token).MyOI_S = LoadMyOI_Dic(token).MYOI_S
                                End If
                                Exit For
                            End If
                        Next

                    End If
                End If

            End If
        Next

        ' The trailing comma leaves an empty last element, which the "" check skips.
        OP_ContractArrary = Split(thisMonthRow, ",")
        Dim sub_str As String
        sub_str = ""
        For Each o In OP_ContractArrary
            If o <> "" Then
                ' Each contract gets a last-price request before the single combined subscription.
                quote1.RetriveLastPrice("TW." & o)

                If sub_str = "" Then
                    sub_str = sub_str & "TW." & o
                Else
                    sub_str = sub_str & "|" & "TW." & o
                End If
            End If
        Next
        ' All kept contracts are subscribed in one call as "TW."-prefixed codes joined by "|".
        quote1.SubQuotes(sub_str)

        未平倉量爬蟲()

        ' Timers are switched on only after the grid, Symbol entries and subscriptions above
        ' exist.
        Timer1.Enabled = True '所有計算
        每十秒檢查帳務Timer.Enabled = True
        檢查1分鐘買賣次數Timer.Enabled = True

        Mid20SecTimer.Enabled = True '中間價
        設定Timer.Enabled = True 'LOAD設定

        Call總點數Timer.Enabled = True 'CALL總點數
        Put總點數Timer.Enabled = True 'PUT總點數

        保證金回收Timer.Enabled = True '保證金回收_時間
        保證金回收2Timer.Enabled = True '保證金回收_總點數

        CP比值平衡法Timer.Enabled = True 'CP比值平衡法

        點數試算Timer.Enabled = True

        雙賣建倉Timer.Enabled = True '雙賣建倉

        雙買建倉Timer.Enabled = True '雙買建倉

        穩步清倉Timer.Enabled = True '穩步清倉
        指定清倉Timer.Enabled = True '指定清倉

        花式下單Timer.Enabled = True '花式下單
        花式下單2Timer.Enabled = True '花式下單2

        時間價值取樣Timer.Enabled = True '時間價值取樣
        加碼策略Timer.Enabled = True '加碼策略
        減碼策略Timer.Enabled = True '減碼策略
        閃電清倉Timer.Enabled = True '閃電清倉

        加碼策略2Timer.Enabled = True '加碼策略2
        減碼策略2Timer.Enabled = True '減碼策略2

        SimTimer.Enabled = True '虛擬帳務計算
        ' thisKey is only needed while building the rows, so it is emptied before CompressMemory.
        thisKey.Clear()
        CompressMemory()
        MemoryTimer.Enabled = True
        TGSendTimer.Enabled = True

        虛擬帳務計算()

        在倉部位表格更新()

    End Sub


    Sub find_week(ByVal str As String)
    End Sub


    Private Sub SimOrderCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles SimOrderCheckBox.CheckedChanged
        虛擬checkbox = SimOrderCheckBox.Checked

        ' Before loading has finished, a toggle only updates 虛擬checkbox.
        If LoadFinish Then
            writeLog("虛擬下單 = " & SimOrderCheckBox.Checked, False)
            For Each symbol_key In Symbol.Keys
                ' Only keys of length 10 or more have their position counts and cost zeroed;
                ' shorter keys keep their values.
                If Len(symbol_key) >= 10 Then
                    Symbol(symbol_key).MyOI = 0
                    Symbol(symbol_key).MyOI_B = 0
                    Symbol(symbol_key).MyOI_S = 0 '目前總庫存空單數
                    Symbol(symbol_key).MyOI_Price = 0 '目前總庫存成本
                End If
            Next
            虛擬帳務.我的部位DetailList.Clear()
            實際帳務.我的部位DetailList.Clear()
            ' Both simulated and real position lists are cleared, so either mode starts from empty
            ' until positions are reloaded.
            OrderNo_Dic.Clear()
            OrderStatusDataGridView.Rows.Clear()
            writeLog("清空目前在倉口數", False)

            ' Switching to real ordering offers an immediate refresh of positions from the back
            ' end; switching to simulated opens the simulated account settings dialog modally.
            If SimOrderCheckBox.Checked = False Then
                If MsgBox("切換到 實際下單，是否立即更新後台庫存口數", vbYesNo) = vbYes Then
                    更新在倉部位Detail("切換到 實際下單")
                    更新凱基委成回回補資料(凱基帳號)
                End If
            Else
                '虛擬帳戶餘額調整，直接選擇設定虛擬帳務
                設定虛擬帳務.ShowDialog()
            End If

        End If

    End Sub

    Private Sub StopOrderCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles StopOrderCheckBox.CheckedChanged
        writeLog("停止下單 = " & StopOrderCheckBox.Checked, False)
        ' Pink background marks that ordering is stopped; unchecking restores the default control
        ' color.
        If StopOrderCheckBox.Checked Then
            SimpleLogRichTextBox.BackColor = Color.Pink
        Else
            SimpleLogRichTextBox.BackColor = SystemColors.Control

        End If
    End Sub
End Class
