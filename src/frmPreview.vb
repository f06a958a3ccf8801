Option Explicit On

''' <summary>
''' 納品書・未回収リストの印刷とプレビュー。strPrint の伝票を tukPrint の CardDrawDC_* で描く。
''' 印刷だけのときは表示せずに frmPreview_Load と GoPrint を呼ぶ。
''' </summary>
Friend Class frmPreview
    Inherits System.Windows.Forms.Form

    Friend WithEvents pdNohin As System.Drawing.Printing.PrintDocument
    Private shtPage As Short

    ''' <summary>
    ''' Public so the form can be loaded without being shown. It must run before GoPrint because it
    ''' creates pdNohin and sets the paper; any strPrint value not listed gets A4 portrait.
    ''' </summary>
    Public Sub frmPreview_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        pdNohin = New System.Drawing.Printing.PrintDocument
        With pdNohin.DefaultPageSettings
            Select Case strPrint
                Case "Nohin"    'A5縦
                    .PaperSize = GetPaper("A5", 583, 827)
                Case "Nohin2"   'A5横3分割
                    .PaperSize = GetPaper("A5", 583, 827)
                    .Landscape = True
                Case "Nohin3"   'A4横3分割
                    .PaperSize = GetPaper("A4", 827, 1169)
                    .Landscape = True
                Case "Nohin4"   '横5インチ(127mm)ドットプリンター複写伝票
                    .PaperSize = New System.Drawing.Printing.PaperSize("127mm", 500, 600)
                Case Else       '未回収リスト A4縦
                    .PaperSize = GetPaper("A4", 827, 1169)
            End Select
        End With
        ppvMain.Document = pdNohin
    End Sub

    ''' <summary>
    ''' Prefers a paper size the current printer reports, matched by Kind name or paper name.
    ''' Otherwise it builds a custom size whose width and height are in hundredths of an inch, so
    ''' 583 by 827 is roughly 148 by 210 mm.
    ''' </summary>
    Private Function GetPaper(ByVal strName As String, ByVal intWidth As Integer, ByVal intHeight As Integer) As System.Drawing.Printing.PaperSize
        For Each ps As System.Drawing.Printing.PaperSize In pdNohin.PrinterSettings.PaperSizes
            If ps.Kind.ToString = strName Or ps.PaperName = strName Then Return ps
        Next
        Return New System.Drawing.Printing.PaperSize(strName, intWidth, intHeight)
    End Function

    ''' <summary>印刷する。SET/PRINT が "0" ならプリンターの設定ダイアログを出す。blnClose で印刷後に閉じる。</summary>
    Public Sub GoPrint(ByVal blnClose As Boolean)
        ' With the setting at "0", cancelling the dialog returns without printing and without
        ' closing the form.
        If GetSetting("Deli_taro", "SET", "PRINT", "0") = "0" Then
            Dim dlgPrint As New PrintDialog
            dlgPrint.Document = pdNohin
            dlgPrint.UseEXDialog = True
            If dlgPrint.ShowDialog() <> DialogResult.OK Then Exit Sub
        End If
        ' StandardPrintController prints without the default page-progress window.
        pdNohin.PrintController = New System.Drawing.Printing.StandardPrintController
        pdNohin.Print()
        If blnClose Then Me.Close()
    End Sub

    Private Sub pdNohin_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles pdNohin.BeginPrint
        ' Pages are counted from 1 for each print or preview run, because the CardDrawDC_*
        ' functions take the page number.
        shtPage = 1
    End Sub

    Private Sub pdNohin_QueryPageSettings(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles pdNohin.QueryPageSettings
        ' Mono のプレビューは横置きを無視するので、プレビューでは横長の用紙として描く
        If pdNohin.PrintController.IsPreview And e.PageSettings.Landscape Then
            ' Swapping width and height draws a landscape page as a wider portrait page, so the
            ' layout still fits. Real printing keeps the landscape flag.
            e.PageSettings.PaperSize = New System.Drawing.Printing.PaperSize(e.PageSettings.PaperSize.PaperName, e.PageSettings.PaperSize.Height, e.PageSettings.PaperSize.Width)
            e.PageSettings.Landscape = False
        End If
    End Sub

    Private Sub pdNohin_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pdNohin.PrintPage
        Dim shtMax As Short = DrawPageMm(e, pdNohin.PrintController.IsPreview, AddressOf DrawPage)
        ' The drawing returns the total page count. With 3 pages, pages 1 and 2 set HasMorePages
        ' and page 3 (3 < 3 is false) ends the job; a return of 0 still yields one page.
        e.HasMorePages = shtPage < shtMax
        shtPage += 1
    End Sub

    ''' <summary>strPrint の伝票の shtPage ページ目を描き、総ページ数を返す</summary>
    Private Function DrawPage(ByVal g As Graphics) As Short
        Select Case strPrint
            Case "Nohin"
                Return CardDrawDC_Nohin_A5(g, shtPage)
            Case "Nohin2"
                Return CardDrawDC_Nohin_A5_3(g, shtPage)
            Case "Nohin3"
                Return CardDrawDC_Nohin_A4_3(g, shtPage)
            Case "Nohin4"
                Return CardDrawDC_Nohin_DOT(g, shtPage)
            Case "OKE_LIST"
                Return CardDrawDC_OKE_LIST(g, shtPage)
        End Select
        ' Any other strPrint value draws nothing and reports zero pages.
        Return 0
    End Function

    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPrint.Click
        GoPrint(True)
    End Sub

    Private Sub cmdBack_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdBack.Click
        ' The back button stops at the first page.
        If ppvMain.StartPage > 0 Then ppvMain.StartPage -= 1
    End Sub

    Private Sub cmdNext_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdNext.Click
        ppvMain.StartPage += 1
    End Sub

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
