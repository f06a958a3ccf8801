''' <summary>
''' Opens one of two postal lookup dialogs depending on which shared input controls are empty,
''' storing the chosen mode in intP_A.
''' </summary>
Module modPost
    Public intP_A As Int16

    Public cntPostNo As Control
    Public cntAddress As Control
    Public cntBuilding As Control


    ''' <summary>
    ''' 郵便番号検索
    ''' </summary>
    Public Sub PostAddress()
        ' The controls must be set before the call; under VB string comparison, empty Text also
        ' equals Nothing.
        If cntPostNo.Text = Nothing Then
            intP_A = 0
            frmPost.ShowDialog()
        ElseIf cntAddress.Text = Nothing Then
            intP_A = 1
            frmPost.ShowDialog()
        Else
            frmPostPA.ShowDialog()
        End If
    End Sub

End Module
