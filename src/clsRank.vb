' Loads and saves a single set of rank settings held in the Rank table: a YN flag, Num_Use and
' Money_Use, and count and Decimal thresholds for the S, A, B, C and D grades. All SQL runs
' through the shared sqlCom command and pRS reader from modDB. The constructor loads the values at
' once. Callers change the public fields, then call UpdateData, which falls back to an insert when
' the update touches no row.
Imports Deliclient.modDB

Public Class clsRank
    Public YN, Num_Use, Money_Use, NumS, NumA, NumB, NumC, NumD As Short
    Public MoneyS, MoneyA, MoneyB, MoneyC, MoneyD As Decimal

    ''' <summary>
    ''' A new instance is filled at once from the table, or zeroed when the table is empty.
    ''' </summary>
    Public Sub New()
        GetData()
    End Sub

    Public Sub ResetData()
        With Me
            .YN = 0
            .Num_Use = 0
            .Money_Use = 0
            .NumS = 0
            .NumA = 0
            .NumB = 0
            .NumC = 0
            .NumD = 0
            .MoneyS = 0
            .MoneyA = 0
            .MoneyB = 0
            .MoneyC = 0
            .MoneyD = 0
        End With
    End Sub

    Public Function GetData() As Boolean
        GetData = False

        Dim pSQL As String = "select * from Rank"
        sqlCom.CommandText = pSQL

        Try
            pRS = sqlCom.ExecuteReader

            ' Each row read overwrites every field, so with several rows the last one read wins.
            If pRS.HasRows Then
                Do While pRS.Read()
                    With Me
                        .YN = CShort(pRS("YN"))
                        .Num_Use = CShort(pRS("Num_Use"))
                        .Money_Use = CShort(pRS("Money_Use"))
                        .NumS = CShort(pRS("NumS"))
                        .NumA = CShort(pRS("NumA"))
                        .NumB = CShort(pRS("NumB"))
                        .NumC = CShort(pRS("NumC"))
                        .NumD = CShort(pRS("NumD"))
                        .MoneyS = CDec(pRS("MoneyS"))
                        .MoneyA = CDec(pRS("MoneyA"))
                        .MoneyB = CDec(pRS("MoneyB"))
                        .MoneyC = CDec(pRS("MoneyC"))
                        .MoneyD = CDec(pRS("MoneyD"))
                    End With
                Loop
                GetData = True
            Else
                ' An empty table leaves all fields at zero and returns False.
                ResetData()
            End If
        Catch ex As Exception
            ' StackFrame(1) is the method that called GetData, so its name is appended to the
            ' error message.
            DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
        Finally
            ' Closes the shared reader even after an error, since sqlCom is used again by later
            ' calls.
            If pRS IsNot Nothing AndAlso Not pRS.IsClosed Then pRS.Close()
        End Try
    End Function

    Public Function UpdateData() As Boolean
        UpdateData = False

        Dim nRS As Short
        ' There is no WHERE clause, so every row is updated. Money values use InvariantCulture so
        ' the decimal point is always ".", e.g. 12.5 is written as "12.5" even where the local
        ' format is "12,5".
        Dim pSQL As String = "update Rank set YN ='" & Me.YN & "',Num_Use = '" & Me.Num_Use & "',Money_Use = '" & Me.Money_Use & "',NumS = '" & Me.NumS & "',NumA = '" & Me.NumA & "',NumB = '" & Me.NumB _
            & "',NumC = '" & Me.NumC & "',NumD = '" & Me.NumD & "',MoneyS = '" & Me.MoneyS.ToString(System.Globalization.CultureInfo.InvariantCulture) & "',MoneyA = '" & Me.MoneyA.ToString(System.Globalization.CultureInfo.InvariantCulture) _
            & "',MoneyB = '" & Me.MoneyB.ToString(System.Globalization.CultureInfo.InvariantCulture) & "',MoneyC = '" & Me.MoneyC.ToString(System.Globalization.CultureInfo.InvariantCulture) & "',MoneyD = '" & Me.MoneyD.ToString(System.Globalization.CultureInfo.InvariantCulture) & "'"

        sqlCom.CommandText = pSQL
        Try
            nRS = sqlCom.ExecuteNonQuery
        Catch ex As Exception
            DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
        End Try
        ' If the update threw, nRS is still 0, so control falls through to the insert.
        If nRS >= 1 Then
            UpdateData = True
        Else
            Dim nRS2 As Short
            pSQL = "insert into Rank (YN,Num_Use,Money_Use,NumS,NumA,NumB,NumC,NumD,MoneyS,MoneyA,MoneyB,MoneyC,MoneyD)values('" & Me.YN & "'," & Me.Num_Use & "," & Me.Money_Use & ",'" & Me.NumS & "','" & Me.NumA _
                & "','" & Me.NumB & "','" & Me.NumC & "','" & Me.NumD & "'," & Me.MoneyS.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & Me.MoneyA.ToString(System.Globalization.CultureInfo.InvariantCulture) _
                & "," & Me.MoneyB.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & Me.MoneyC.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & Me.MoneyD.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")"
            sqlCom.CommandText = pSQL
            Try
                nRS2 = sqlCom.ExecuteNonQuery
            Catch ex As Exception
                DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
            End Try
            ' Succeeds only when exactly one row was inserted.
            If nRS2 = 1 Then UpdateData = True
        End If
    End Function
End Class
