Option Explicit On

''' <summary>店舗情報 (Shop の1行)</summary>
Public Class clsShop
    Public Name As String
    Public Zip As String
    Public Address As String
    ''' <summary>
    ''' The array holds three numbers: Tel1 to Tel3 are at indexes 0 to 2.
    ''' </summary>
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

    ''' <summary>Shop の1行を読む (Tno は列が無いので空のまま)</summary>
    Public Sub New()
        ' Only the first row returned is read. Any further rows in Shop are ignored.
        Using cmd As New SqlClient.SqlCommand("select * from Shop", pConnect)
            Try
                Using rd As SqlClient.SqlDataReader = cmd.ExecuteReader
                    ' If there is no row, every field keeps its type default (Nothing or 0).
                    If rd.Read Then
                        Name = rd("Name").ToString
                        Zip = rd("Zip").ToString
                        Address = rd("Address").ToString
                        Tel(0) = rd("Tel1").ToString
                        Tel(1) = rd("Tel2").ToString
                        Tel(2) = rd("Tel3").ToString
                        ' Val on the column text makes a NULL numeric column 0.
                        Tax = Val(rd("Tax").ToString)
                        TaxView = Val(rd("TaxView").ToString)
                        Info = rd("Info").ToString
                        S_P_Use = Val(rd("S_P_Use").ToString)
                        S_per_En = Val(rd("S_per_En").ToString)
                        S_Point = Val(rd("S_Point").ToString)
                        S_Point_Back = Val(rd("S_Point_Back").ToString)
                        S_En_back = Val(rd("S_En_back").ToString)
                        S_Kigen = Val(rd("S_Kigen").ToString)
                    End If
                End Using
            Catch ex As Exception
                ' If an error occurs partway, the object keeps whatever fields were filled before
                ' it.
                DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
            End Try
        End Using
    End Sub
End Class
