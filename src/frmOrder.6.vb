' Places a new order from the order-entry form and saves it. btnGo_Click checks the discount
' against the subtotal, then calls Order_go to fill the shared SalesData and CustomerData records
' and write Sitei and Kake rows. It then saves the sale with RecData, may print a slip or receipt,
' and opens frmTop on the new order's key. Registry values under "Deli_taro" decide whether the
' order is completed at once, whether and how it prints, and when the cash drawer opens. Database
' writes go through the shared sqlCom command and pRS reader.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Partial Friend Class frmOrder
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
#End Region

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        Dim DataKey As String
        Dim P_Point(1) As Integer
        ' Amount labels carry a "\" currency mark, which is stripped before conversion.
        P_Point(0) = CInt(Replace(lblWari.Text, "\", ""))
        If ShopData.S_P_Use = "1" Then
            ' Converts the points from Point_Wari into money at S_En_back per S_Point_Back points,
            ' rounded into an Integer. For example, 250 points at 10 per 100 gives 25.
            P_Point(1) = Point_Wari() / ShopData.S_Point_Back * ShopData.S_En_back
        End If

        ' The discount is treated as a negative amount, so it is negated before comparing. A
        ' discount of -1500 against a subtotal of 1000 gives 1500 > 1000 and is refused, while an
        ' equal discount passes.
        If -P_Point(0) > CDec(Replace(lblSyo.Text, "\", "")) Then
            MsgBox("割引額が注文代金より大きいため、登録できません。" & vbNewLine & "割引額を減らして下さい。", MsgBoxStyle.Exclamation, _
                   "割引額が不適切です")
            Exit Sub
        End If


        ' An ORDER setting that is missing or "0" saves without printing. Any other value saves,
        ' prints, and then shows frmTop the same way.
        If GetSetting("Deli_taro", "SET", "ORDER", "") = Nothing Or GetSetting("Deli_taro", "SET", "ORDER", "") = "0" Then
            Call Order_go()
            ' Read after Order_go, because that call assigns Day and Skey. The key is the yyyyMMdd
            ' day followed directly by Skey, with no separator.
            DataKey = SalesData.Day & SalesData.Skey
            SalesData.RecData()

            frmTop.MdiParent = frmMDI
            frmTop.Show()
            frmTop.Tag = DataKey
            frmTop.Re_View()
        Else
            Call Order_go()
            DataKey = SalesData.Day & SalesData.Skey
            SalesData.RecData()

            ' A PRINTER value of 0, which is also the default when the setting is missing, prints
            ' a slip through frmPreview. Other values use frmPrinterR.
            If GetSetting("Deli_taro", "SET", "PRINTER", 0) = 0 Then
                ' NOHIN picks the slip layout: missing or "0" gives Nohin, "1" Nohin2, "2" Nohin3,
                ' and anything else Nohin4. The name is stored in strPrint before frmPreview_Load
                ' runs.
                If GetSetting("Deli_taro", "SET", "NOHIN", "") = Nothing Or GetSetting("Deli_taro", "SET", "NOHIN", "") = "0" Then
                    strPrint = "Nohin"
                ElseIf GetSetting("Deli_taro", "SET", "NOHIN", "") = "1" Then
                    strPrint = "Nohin2"
                ElseIf GetSetting("Deli_taro", "SET", "NOHIN", "") = "2" Then
                    strPrint = "Nohin3"
                Else
                    strPrint = "Nohin4"
                End If

                ' The preview form is never shown. Its load handler is called directly, it prints
                ' with GoPrint(False), and then it is closed.
                frmPreview.frmPreview_Load(sender, e)
                frmPreview.GoPrint(False)
                frmPreview.Close()
            Else
                ' A PRINT value that is missing or "0" lets the user pick options in a modal
                ' dialog. Other values run the load handler and print directly.
                If GetSetting("Deli_taro", "SET", "PRINT", "0") = "0" Then
                    frmPrinterR.ShowDialog()
                Else
                    frmPrinterR.frmPrinterR_Load(sender, e)
                    frmPrinterR.Go_Print()
                    frmPrinterR.Close()
                End If
            End If

            frmTop.MdiParent = frmMDI
            frmTop.Show()
            frmTop.Tag = DataKey
            frmTop.Re_View()
        End If
        frmOrder_t.Close()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Fills SalesData from the form and updates the customer's visit and point data. It does not
    ''' save the sale itself, since btnGo_Click calls RecData afterwards.
    ''' </summary>
    Private Sub Order_go()
        Dim FN As Short
        Dim sngWariPar As Single
        Dim sp() As String
        Dim sSQL, test As String
        Dim StaffOrder As String

        If Me.cboStaff.SelectedIndex >= 0 Then
            ' The staff name is cut to 10 characters and then escaped.
            StaffOrder = addSlashes(Microsoft.VisualBasic.Left(Me.cboStaff.Items.Item(Me.cboStaff.SelectedIndex), 10))
        Else
            StaffOrder = Nothing
        End If
        '担当

        test = _lblKei_10.Text
        If Microsoft.VisualBasic.Right(test, 1) = "%" Then
            ' Drops the first character and the trailing "%" and converts the rest. For example,
            ' "-10%" (length 4) takes 2 characters from position 2, giving 10.
            sngWariPar = Mid(test, 2, Len(test) - 2)
        Else
            sngWariPar = 0
        End If
        With SalesData
            .ComeTime = System.DateTime.Parse(Now)
            .Day = Format(Now, "yyyyMMdd")
            ' #12/31/1899# stands for "not yet happened". The completion branch below replaces
            ' DeliTime, DeliEndTime and OkeTime with the current time.
            .DeliEndTime = #12/31/1899#
            .DeliTime = #12/31/1899#
            .ID = CustomerData.ID
            ' The new sequence number is one above the highest existing key.
            .Skey = GetMaxKey() + 1
            .OkeTime = #12/31/1899#
            .Sitei = addSlashes(Microsoft.VisualBasic.Left(Me.cboSitei.Text, 20))
            .StaffDemae = Nothing
            .StaffOke = Nothing
            .StaffOrder = StaffOrder
            .Status = 1
            .Poi = False
            .Tel = Microsoft.VisualBasic.Left(frmOrder_t.txtTel.Text, 14)
            ' CShort raises an overflow outside -32768 to 32767.
            .Wari = CShort(lblWariKin.Text)
            .WariPar = sngWariPar
            If chkKake.CheckState = System.Windows.Forms.CheckState.Checked Then
                .Kake = 1
            Else
                .Kake = 0
            End If
            If Not _lblPoi_0.Text = Nothing Then
                .WariPo = CInt(_lblPoi_0.Text)
            Else
                .WariPo = 0
            End If
            If chkTime.CheckState = System.Windows.Forms.CheckState.Checked Then
                .YoTime = dtpTime.Value
            Else
                .YoTime = #12/31/1899#
            End If
            ' The sale holds 50 item slots, numbered from 1. Each list row's Tag has tab-separated
            ' fields: goods, sub-menu, price, quantity, item number. Slots past the last row are
            ' cleared so the shared record keeps no earlier values. Rows beyond the fiftieth are
            ' not copied.
            For FN = 1 To 50
                If (FN <= lsvMenu.Items.Count) Then
                    sp = Microsoft.VisualBasic.Split(lsvMenu.Items.Item(FN - 1).Tag, vbTab)
                    .Goods(FN) = sp(0)
                    .MenuSub(FN) = sp(1)
                    .Money(FN) = CInt(sp(2))
                    .Num(FN) = sp(3)
                    .ItemNo(FN) = sp(4)
                Else
                    .Goods(FN) = Nothing
                    .MenuSub(FN) = Nothing
                    .Money(FN) = Nothing
                    .Num(FN) = Nothing
                    .ItemNo(FN) = Nothing
                End If
            Next
            ' With SHINKO "2" or a customer whose Tel1 is "000", the order is completed at once.
            ' All times become now, the order taker also becomes delivery and kitchen staff,
            ' Status is 0, and the visit count rises.
            If GetSetting("Deli_taro", "SET", "SHINKO", "") = "2" Or CustomerData.Tel1 = "000" Then
                .DeliTime = System.DateTime.Parse(Now)
                .DeliEndTime = System.DateTime.Parse(Now)
                .OkeTime = System.DateTime.Parse(Now)
                .StaffDemae = StaffOrder
                .StaffOke = StaffOrder
                .Status = 0
                ' FirstDay is set only for a first order, and Num is checked before it is
                ' incremented.
                If CustomerData.Num = 0 Then CustomerData.FirstDay = System.DateTime.Parse(Now)
                CustomerData.LastDay = System.DateTime.Parse(Now)
                CustomerData.Num = CustomerData.Num + 1

                ' Points are handled only when the shop uses them and the customer's balance is
                ' not negative. A CheckState of 1 is Checked.
                If ShopData.S_P_Use = "1" And CustomerData.Poi >= 0 Then
                    Call Point_Check()

                    If chkPoi.CheckState = 1 Then Call Point_Add()
                End If

                CustomerData.UpdateData()
            Else
                ' For an open order the dates are updated, but Num is not incremented.
                If CustomerData.Num = 0 Then CustomerData.FirstDay = System.DateTime.Parse(Now)
                CustomerData.LastDay = System.DateTime.Parse(Now)

                If ShopData.S_P_Use = "1" And CustomerData.Poi >= 0 Then
                    Call Point_Check()

                    If chkPoi.CheckState = 1 Then Call Point_Add()
                End If

                CustomerData.UpdateData()
            End If
        End With

        ' A designation typed in that is not yet in the list is added to the Sitei table. The
        ' table keeps 30 characters, while the order keeps the text cut to 20.
        Dim flg As Boolean = False
        For FN = 0 To Me.cboSitei.Items.Count - 1
            If Me.cboSitei.Items.Item(FN) = Me.cboSitei.Text Then
                flg = True
                Exit For
            End If
        Next
        If flg = False AndAlso Me.cboSitei.Text <> Nothing Then
            sSQL = "insert into Sitei (Name) values(@SiteiName)"
            sqlCom.CommandText = sSQL
            ' sqlCom is shared, so parameters are cleared before use and again afterwards, keeping
            ' @SiteiName out of later statements.
            sqlCom.Parameters.Clear()
            sqlCom.Parameters.AddWithValue("@SiteiName", Microsoft.VisualBasic.Left(Me.cboSitei.Text, 30))
            Try
                pRS = sqlCom.ExecuteReader
            Catch ex As Exception
                ' StackFrame(1) adds the name of the method one frame up, which is the caller of
                ' Order_go.
                DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
            Finally
                pRS.Close()
                sqlCom.Parameters.Clear()
            End Try
        End If

        ' When REGITYPE is not "0", the last character of REGI decides the cash drawer: "2" opens
        ' it only for "000" customers, "3" opens it for every order, and other values leave it
        ' shut.
        If Not GetSetting("Deli_taro", "RP", "REGITYPE", "0") = "0" Then
            test = GetSetting("Deli_taro", "SET", "REGI", "")
            test = Microsoft.VisualBasic.Right(test, 1)
            If test = "2" Then
                If CustomerData.Tel1 = "000" Then frmMDI.Regi_Open()
            ElseIf test = "3" Then
                frmMDI.Regi_Open()
            End If
        End If

        With SalesData
            ' Charged orders also get a Kake row keyed by Day and Skey with the label total. The
            ' text is concatenated into the SQL and uses no parameters.
            If .Kake = 1 Then
                sSQL = "insert into Kake (Day,SKey,Money) values('" & .Day & _
                    "','" & .Skey & "'," & CDec(Replace(lblTotal.Text, "\", "")) & ")"
                sqlCom.CommandText = sSQL
                Try
                    pRS = sqlCom.ExecuteReader
                Catch ex As Exception
                    DB_Error(ex.Message & New System.Diagnostics.StackFrame(1).GetMethod().Name)
                Finally
                    pRS.Close()
                End Try
            End If
        End With
    End Sub
    Private Sub lsvMenu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsvMenu.SelectedIndexChanged
        ' Delete, quantity change and the two _cmdMai buttons are enabled and coloured only while
        ' a list row is selected. Otherwise they revert to the system-colour value.
        If lsvMenu.SelectedItems.Count > 0 Then
            cmdDel.Enabled = True
            cmdNumChange.Enabled = True
            Me._cmdMai_0.Enabled = True
            Me._cmdMai_1.Enabled = True
            cmdDel.BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            cmdNumChange.BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            Me._cmdMai_0.BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            Me._cmdMai_1.BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
        Else
            cmdDel.Enabled = False
            cmdNumChange.Enabled = False
            Me._cmdMai_0.Enabled = False
            Me._cmdMai_1.Enabled = False
            cmdDel.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            cmdNumChange.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            Me._cmdMai_0.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            Me._cmdMai_1.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        End If
    End Sub

    Private Sub tabM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabM.SelectedIndexChanged
        Panel_View()
    End Sub
End Class
