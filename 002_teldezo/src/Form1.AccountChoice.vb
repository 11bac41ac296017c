' Handles account selection: the chosen "branch-account" text is split into Module1's shared
' branch and account values, then margin is rechecked and, unless simulated ordering is on, open
' positions are refreshed. Once order-report backfill for that account is finished and several
' accounts are listed, it asks the user to save and restart and clears the order status grid.
Imports Telegram.Bot
Imports Telegram.Bot.Types
Imports Telegram.Bot.Args
Imports System.Threading
Imports TradeCom
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Security.Cryptography
Imports System.Collections.Concurrent
Imports MarketDataAgent
Imports QuoteCom
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Sheets.v4
Imports Google.Apis.Sheets.v4.Data
Imports Google.Apis.Services
Imports System.Management
Imports WLib
Imports System.Collections.Immutable
Imports FileClassLibrary
Imports System.Net.Http
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Net.Sockets
Imports System.IO.Compression
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private WithEvents 查帳t As System.Windows.Forms.Timer
    Private Sub FIDComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FIDComboBox.SelectedIndexChanged
        ' ComboBox 選取帳號時同時更新帳號與分公司
        Try
            If FIDComboBox.SelectedItem IsNot Nothing Then
                Dim parts = FIDComboBox.SelectedItem.ToString().Split("-"c)
                ' Only text with exactly one dash is accepted, e.g. "A1-234" gives branch "A1" and
                ' account "234"; any other text keeps the previous values.
                If parts.Length = 2 Then
                    Module1.凱基分公司 = parts(0).Trim()
                    Module1.凱基帳號 = parts(1).Trim()
                    writeLog("使用者選取帳號：分公司=" & Module1.凱基分公司 & " 下單帳號=" & Module1.凱基帳號, False)
                End If
            End If
        Catch ex As Exception
            writeLog("FIDComboBox解析失敗：" & ex.Message, False)
        End Try

        ' Runs even when parsing failed or was skipped, so it uses the last account set.
        checkMargin()
        If Not SimOrderCheckBox.Checked Then
            更新在倉部位Detail("帳號更換")
        End If

        If 凱基委託回報回補結束_dic.ContainsKey(Module1.凱基帳號) AndAlso
            凱基委託回報回補結束_dic(Module1.凱基帳號) AndAlso
            FIDComboBox.Items.Count > 1 Then
            MsgBox("切換帳號後，請按右邊SAVE鍵，並重啟程式回補完整資料")
            OrderStatusDataGridView.Rows.Clear()
        End If

    End Sub


End Class
