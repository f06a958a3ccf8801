Option Explicit On

''' <summary>顧客 (Cust の1行)</summary>
Public Class clsCust
    Public ID As Integer
    Public Tel1 As String
    Public Tel2 As String
    Public Name As String
    Public NameKana As String
    Public Zip As String
    Public ShiKu As String
    Public Banchi As String
    Public Building As String
    Public Etc As String
    Public Mail As String
    Public Attr As String
    Public TokuWari As String
    Public Poi As Integer
    Public Num As Integer
    Public FirstDay As Date
    Public LastDay As Date
    Public Kinyu As Date
    Public Birth As Date
    Public Douki As Short
    Public DM As Short
    Public Sex As Short
    Public Kake As Short
    Public PoiOut As Short
    Public Rank(6) As Short

    Public Sub New(ByVal ID As Integer)
    End Sub

    Public Function GetData(ByVal ID As Integer) As Boolean
    End Function

    Public Function RecData() As Integer
    End Function

    Public Function UpdateData() As Boolean
    End Function

    Public Sub ResetData()
    End Sub
End Class
