''' <summary>
''' ListView の列並べ替え。Column に同じ列を入れると昇順・降順が入れ替わる。
''' </summary>
Public Class ListViewItemComparer
    Implements IComparer

    ''' <summary>列の比べ方</summary>
    Public Enum ComparerMode
        [String]
        [Integer]
        DateTime
    End Enum

    ''' <summary>
    ''' This field is written only by the constructor and by the Column setter, so the order toggle
    ''' in the setter applies to every later change.
    ''' </summary>
    Private intColumn As Integer
    Public Order As SortOrder
    Public Mode As ComparerMode
    ''' <summary>
    ''' When it is set and has an entry for the current column, this array overrides Mode at compare
    ''' time. Compare writes that entry into Mode, so Mode is left holding the last column's mode.
    ''' </summary>
    Public ColumnModes As ComparerMode()

    Public Sub New(ByVal col As Integer, ByVal ord As SortOrder, ByVal cmpMode As ComparerMode)
        intColumn = col
        Order = ord
        Mode = cmpMode
    End Sub

    ''' <summary>並べ替える列。同じ列なら順序を反転、別の列なら昇順から。</summary>
    Public Property Column() As Integer
        Get
            Return intColumn
        End Get
        Set(ByVal Value As Integer)
            ' Worked example: setting Column to 2 while it is already 2 and Ascending gives
            ' Descending. Setting it to 3 gives Ascending.
            If intColumn = Value Then
                Order = If(Order = SortOrder.Ascending, SortOrder.Descending, SortOrder.Ascending)
            Else
                Order = SortOrder.Ascending
            End If
            intColumn = Value
        End Set
    End Property

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        ' SortOrder.None makes every pair compare equal.
        If Order = SortOrder.None Then Return 0
        Dim strX As String = CType(x, ListViewItem).SubItems(intColumn).Text
        Dim strY As String = CType(y, ListViewItem).SubItems(intColumn).Text
        If ColumnModes IsNot Nothing AndAlso intColumn < ColumnModes.Length Then Mode = ColumnModes(intColumn)

        Dim result As Integer
        Select Case Mode
            Case ComparerMode.Integer
                ' Val reads only a leading number. "12abc" becomes 12, and text with no leading
                ' number becomes 0.
                result = Val(strX).CompareTo(Val(strY))
            Case ComparerMode.DateTime
                ' Text that is not a date compares as Date.MinValue, so it sorts before all real
                ' dates in ascending order.
                result = Date.Compare(If(IsDate(strX), CDate(strX), Date.MinValue), If(IsDate(strY), CDate(strY), Date.MinValue))
            Case Else
                result = String.Compare(strX, strY)
        End Select
        ' Descending is done by negating the result of the ascending comparison.
        Return If(Order = SortOrder.Descending, -result, result)
    End Function
End Class
