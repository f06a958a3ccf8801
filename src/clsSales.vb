Option Explicit On

''' <summary>売上 (Sales の1行、Sales_log へも書く)</summary>
Public Class clsSales
    Public Day As String
    Public Skey As Short
    Public ID As Integer
    Public ComeTime As Date
    Public YoTime As Date
    Public DeliTime As Date
    Public DeliEndTime As Date
    Public OkeTime As Date
    Public StaffOrder As String
    Public StaffDemae As String
    Public StaffOke As String
    Public Sitei As String
    Public Tel As String
    Public Goods(50) As String
    Public MenuSub(50) As String
    Public ItemNo(50) As String
    Public Num(50) As Short
    Public Money(50) As Decimal
    Public Wari As Integer
    Public WariPo As Integer
    Public WariPar As Single
    Public Status As Short
    Public Kake As Short
    Public Poi As Boolean

    Public Sub New(ByVal Day As String, ByVal SKey As Short)
    End Sub

    Public Function GetData(ByVal Day As String, ByVal SKey As Short) As Boolean
    End Function

    Public Sub DelData(ByVal Day As String, ByVal SKey As Short)
    End Sub

    Public Sub RecData()
    End Sub

    Public Function UpdateData() As Boolean
    End Function

    Public Function UpdateData_log() As Boolean
    End Function
End Class
