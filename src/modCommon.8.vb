Option Explicit On

Partial Module modCommon
    ''' <summary>誕生日から今日までの満年齢</summary>
    Public Function GetAge(ByVal dtBirth As Date) As Integer
        Dim intAge As Integer = Today.Year - dtBirth.Year
        ' Subtracts one while this year's birthday is still ahead; a 29 February birth counts from
        ' 28 February, as AddYears gives.
        If Today < dtBirth.Date.AddYears(intAge) Then
            intAge = intAge - 1
        End If
        Return intAge
    End Function
End Module
