Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Const 策略議題 As String = "002_teldezo: the automatic strategies place their orders"

    ''' <summary>
    ''' Order string of one or two legs: bs,qty,cp,strike,price,rif,symbol (then the second leg).
    ''' </summary>
    Private Function BSOP(操作 As String, 口數 As Integer, 檔位 As String, 價位 As String, 操作2 As String, 口數2 As Integer, 檔位2 As String, 價位2 As String, 優先平價內 As Boolean, 智能移檔 As Boolean, 智能a As Decimal, 智能b As Decimal, 智能c As Decimal, 智能d As Decimal, 智能e As Decimal, 新賣點數小 As Decimal, 複合單 As Boolean) As String
        Throw New NotImplementedException(策略議題)
    End Function

    Private Function BSOP_M1(point As String, 檔位 As String, BS As String, 口數 As Integer, 價位 As String) As String
        Throw New NotImplementedException(策略議題)
    End Function

    Private Function BSOP_M2(code As String, BS As String, 口數 As Integer, 價位 As String) As String
        Throw New NotImplementedException(策略議題)
    End Function

    Private Function BSOP_CP1(BS As String, CP As String, 檔位 As String, 價位 As String, 口數 As Integer, 新賣點數小 As Integer, 優先平價內 As Boolean, 智能移檔 As Boolean, 智能下限 As Integer, 智能上限 As Integer, 智能口數 As Integer, 不下總量低於 As Integer) As String
        Throw New NotImplementedException(策略議題)
    End Function

    Private Function Find最價內OP有部位(CP As String, 多空 As String) As String
        Throw New NotImplementedException(策略議題)
    End Function

    Private Function Find最價內OP有部位指定範圍(CP As String, 多空 As String, minIndex As Integer, maxIndex As Integer, minPoint As Double, maxPoint As Double) As String
        Throw New NotImplementedException(策略議題)
    End Function

    Private Function Find先空後多價內到價外OP有部位(下限 As Double, 上限 As Double) As ArrayList
        Throw New NotImplementedException(策略議題)
    End Function

    Private Function 最價外庫存(CP As String) As String
        Throw New NotImplementedException(策略議題)
    End Function
End Class

Partial Public Module Module1
    Private Const 策略議題 As String = "002_teldezo: the automatic strategies place their orders"

    Public Function BSOP_COMBO(legs As String) As String
        Throw New NotImplementedException(策略議題)
    End Function

    Public Function FindAboveOP(CP As String, point As Double) As String
        Throw New NotImplementedException(策略議題)
    End Function

    Public Function FindBelowOP(CP As String, point As Double) As String
        Throw New NotImplementedException(策略議題)
    End Function

    ''' <summary>
    ''' index,…,code of the option 檔位 steps in or out of the money.
    ''' </summary>
    Public Function Find價內外OP(CP As String, 檔位 As String) As String
        Throw New NotImplementedException(策略議題)
    End Function

    Public Function CheckOPOrderPrice(BS As String, code As String, 價位 As String) As Double
        Throw New NotImplementedException(策略議題)
    End Function
End Module
