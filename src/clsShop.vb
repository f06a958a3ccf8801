Option Explicit On

''' <summary>店舗情報 (Shop の1行)</summary>
Public Class clsShop
    Public Name As String
    Public Zip As String
    Public Address As String
    Public Tel(2) As String
    Public Tax As Short
    Public TaxView As Short
    Public Info As String
    Public S_P_Use As Short
    Public S_per_En As Short
    Public S_Point As Short
    Public S_Point_Back As Short
    Public S_En_back As Short
    Public S_Kigen As Short
    Public Tno As String

    Public Sub New()
    End Sub
End Class
