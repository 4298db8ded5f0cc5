''' <summary>
''' Shows one customer's billing record for a given billing year-month, lets the user edit only its
''' note, and saves that note back. The constructor stores the year-month and customer code, and
''' Load uses them to fill the form's typed datasets and copy the first billing row into the text
''' boxes. bChgFlg tracks unsaved note edits: TextChanged sets it, Load and a successful regData
''' clear it, and FormClosing asks whether to save while it is set. The preview button builds a
''' separate dataset that carries the on-screen note and hands it to FrmPreview.
''' </summary>
Public Class FrmDemandDetail

    ''' <summary>
    ''' Billing year-month and customer code from the constructor; every query in the form filters
    ''' by them.
    ''' </summary>
    Private sDemandYearMonth As String
    Private iCustomerCD As Integer
    ''' <summary>
    ''' True while the note has edits not yet saved; FormClosing reads it to decide whether to
    ''' prompt.
    ''' </summary>
    Private bChgFlg As Boolean


    Public Sub New(ByVal lsDemandYearMonth As String, ByVal liCustomerCD As Integer)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        sDemandYearMonth = lsDemandYearMonth
        iCustomerCD = liCustomerCD

    End Sub

    Private Sub FrmDemandDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each table is cleared before its fill so only rows for this year-month and customer
        ' remain; the customer lookup uses the customer code alone.
        Dim adpDemand As New DsDemandTableAdapters.Tbl_DemandTableAdapter()
        Dim adpSalesDetail As New DsPrtDemandTableAdapters.Tbl_SalesDetailTableAdapter()
        Dim adpCustomer As New DsPrtDemandTableAdapters.Mst_CustomerTableAdapter()
        ' クリア
        DsDemand.Tbl_Demand.Clear()
        ' 取得
        adpDemand.FillByDemand(DsDemand.Tbl_Demand, sDemandYearMonth, iCustomerCD)
        ' クリア
        DsPrtDemand.Tbl_SalesDetail.Clear()
        ' 取得
        adpSalesDetail.FillByDemand(DsPrtDemand.Tbl_SalesDetail, sDemandYearMonth, iCustomerCD)
        ' クリア
        DsPrtDemand.Mst_Customer.Clear()
        ' 取得
        adpCustomer.FillByCustomerCD(DsPrtDemand.Mst_Customer, iCustomerCD)

        ' 情報が取得できない場合
        If DsDemand.Tbl_Demand.Count = 0 OrElse DsPrtDemand.Mst_Customer.Count = 0 Then
            ' If the billing row or the customer is missing, the counts are shown and the form
            ' closes at once; bChgFlg is still False here, so FormClosing does not prompt.
            MsgBox("請求情報を取得できませんでした。" & vbCrLf & vbCrLf & _
                   "請求情報=" & DsDemand.Tbl_Demand.Count & vbCrLf & _
                   "得意先=" & DsPrtDemand.Mst_Customer.Count, MsgBoxStyle.OkOnly, "請求明細・編集画面表示")
            Me.Close()
            Exit Sub
        End If

        ' Only the first billing row is displayed, and it is also the row regData saves; amounts
        ' go through CLng and getInCommaNumber for display.
        txtDemandYearMonth.Text = sDemandYearMonth
        txtCustomer.Text = DsPrtDemand.Mst_Customer(0).CustomerName
        txtDateFrom.Text = DsDemand.Tbl_Demand(0).DemandDateFrom.ToShortDateString()
        txtDateTo.Text = DsDemand.Tbl_Demand(0).DemandDateTo.ToShortDateString()
        txtLatestCharge.Text = getInCommaNumber(CLng(DsDemand.Tbl_Demand(0).LatestCharge))
        txtDeposit.Text = getInCommaNumber(CLng(DsDemand.Tbl_Demand(0).Deposit))
        txtAdjustment.Text = getInCommaNumber(CLng(DsDemand.Tbl_Demand(0).Adjustment))
        txtBalance.Text = getInCommaNumber(CLng(DsDemand.Tbl_Demand(0).Balance))
        txtSalesPrice.Text = getInCommaNumber(CLng(DsDemand.Tbl_Demand(0).SalesPrice))
        txtTax.Text = getInCommaNumber(CLng(DsDemand.Tbl_Demand(0).Tax))
        txtCharge.Text = getInCommaNumber(CLng(DsDemand.Tbl_Demand(0).Charge))
        txtNote.Text = DsDemand.Tbl_Demand(0).Note

        ' Setting txtNote.Text above raises TextChanged, which sets the flag, so it is reset here;
        ' without this, closing an untouched form would ask to save.
        bChgFlg = False

    End Sub

    Private Sub grdDemand_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grdDemand.CellFormatting
        Dim bcBackColor As Color = Color.White

        ' Row 0 has nothing above it to compare with, so it always keeps its sales number and
        ' date. A later row whose sales number equals the row above gets white text in both cells;
        ' rows numbered 101, 101, 102 show 101 once, then 102.
        If e.RowIndex > 0 Then
            '同じ伝票番号であれば表示を消します
            Select Case e.ColumnIndex
                Case grdDemand_SalesNo.Index, grdDemand_SalesDate.Index
                    Dim sSalesNo As String = grdDemand(grdDemand_SalesNo.Index, e.RowIndex - 1).Value
                    Dim sNowSalesNo As String = grdDemand(grdDemand_SalesNo.Index, e.RowIndex).Value
                    If sSalesNo = sNowSalesNo Then
                        grdDemand(grdDemand_SalesNo.Index, e.RowIndex).Style.ForeColor = bcBackColor
                        grdDemand(grdDemand_SalesDate.Index, e.RowIndex).Style.ForeColor = bcBackColor
                    End If
                Case Else
                    Return
            End Select
        End If
    End Sub

    Private Sub grdDemand_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdDemand.MouseDown
        ' 右クリック時
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' A right click on a cell outside the selection makes it the only selected, current
            ' cell, so Copy acts on it; a right click inside an existing selection keeps that
            ' selection.
            Dim ht As DataGridView.HitTestInfo = grdDemand.HitTest(e.X, e.Y)
            ' ヘッダー以外でかつ押されたセルが未選択の場合はそのセルを選択 
            If ht.Type = DataGridViewHitTestType.Cell AndAlso _
                Not grdDemand.Item(ht.ColumnIndex, ht.RowIndex).Selected Then
                ' 現在選択されているセルを解除 
                grdDemand.ClearSelection()
                ' 右クリックされたセルを CurrentCell にする 
                grdDemand.CurrentCell = grdDemand.Item(ht.ColumnIndex, ht.RowIndex)
            End If
        End If
    End Sub

    Private Sub cmsDemand_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmsDemand.Opening
        ' コンテキストメニュー選択時 
        If IsNothing(grdDemand.CurrentCell) Then
            tsmCopy.Enabled = False
        Else
            tsmCopy.Enabled = True
        End If
    End Sub

    Private Sub tsmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCopy.Click
        'クリップボードへコピー 
        Clipboard.SetDataObject(grdDemand.GetClipboardContent())
    End Sub

    Private Sub btnShowImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowImage.Click
        ' The preview works on its own dataset, so the form's datasets and the database stay
        ' unchanged.
        Dim DsTmp As DsPrtDemand = New DsPrtDemand()
        Dim adpDemand As New DsPrtDemandTableAdapters.Tbl_DemandTableAdapter()
        Dim adpSalesDetail As New DsPrtDemandTableAdapters.Tbl_SalesDetailTableAdapter()
        Dim adpMaker As New DsPrtDemandTableAdapters.Mst_MakerTableAdapter()
        Dim adpCustomer As New DsPrtDemandTableAdapters.Mst_CustomerTableAdapter()
        Dim adpBank As New DsPrtDemandTableAdapters.Mst_BankTableAdapter()

        Dim sCopyPrintFlg As String = "1"

        ' 請求情報を取得 
        adpDemand.FillByDemand(DsTmp.Tbl_Demand, sCopyPrintFlg, "", sDemandYearMonth, iCustomerCD)
        ' With ClearBeforeFill off, the second fill appends a second billing row, passing (控)
        ' instead of an empty string, when the customer row loaded in Load has CopyPrintFlg set.
        adpDemand.ClearBeforeFill = False
        If Me.DsPrtDemand.Mst_Customer(0).CopyPrintFlg Then
            ' 複写の場合 
            adpDemand.FillByDemand(DsTmp.Tbl_Demand, sCopyPrintFlg, "(控)", sDemandYearMonth, iCustomerCD)
        End If

        ' The note is overwritten with the unsaved text so the preview shows what is on screen.
        ' Every row gets it, including a copy row.
        DsTmp.Tbl_Demand.NoteColumn.ReadOnly = False
        For i As Integer = 0 To DsTmp.Tbl_Demand.Count - 1
            DsTmp.Tbl_Demand(i).Note = txtNote.Text
        Next


        ' 請求明細情報を取得 
        adpSalesDetail.FillByDemand(DsTmp.Tbl_SalesDetail, sDemandYearMonth, iCustomerCD)
        ' 得意先情報を取得 
        adpCustomer.Fill(DsTmp.Mst_Customer)
        ' メーカー情報を取得 
        adpMaker.Fill(DsTmp.Mst_Maker)
        ' 振込先を取得 
        adpBank.FillByDelFlg(DsTmp.Mst_Bank, False)

        ' ヘッダー情報を取得 
        Dim CorporateInf As DsPrtDemand.CorporateInfRow = _
        DirectCast(DsTmp.CorporateInf.NewRow(), DsPrtDemand.CorporateInfRow)
        ' The company header values come from getPropertyValue and go into one CorporateInf row.
        CorporateInf.ZipCD = getPropertyValue("CorporationZipCD")
        CorporateInf.Address = getPropertyValue("CorporationAddress")
        CorporateInf.Building = getPropertyValue("CorporationBuilding")
        CorporateInf.CorporateName = getPropertyValue("CorporationName")
        CorporateInf.Tel = getPropertyValue("CorporationTel")
        CorporateInf.Fax = getPropertyValue("CorporationFax")
        DsTmp.CorporateInf.AddCorporateInfRow(CorporateInf)


        ' プレビュー表示 
        Dim frmPrev As FrmPreview
        ' The preview is modal and is disposed once it closes.
        frmPrev = New FrmPreview("請求書", DsTmp, "(仮)")

        frmPrev.ShowDialog()
        frmPrev.Dispose()

    End Sub

    Private Sub txtNote_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNote.TextChanged
        bChgFlg = True
    End Sub

    Private Sub btnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg.Click
        ' The form closes only after a successful save; on failure it stays open with the edit
        ' kept.
        If Not regData() Then
            Exit Sub
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the note, change time and host name into the first billing row and updates only that
    ''' row. On success it clears bChgFlg so closing does not ask again; on any exception it shows
    ''' the full error and returns False, which btnReg_Click and FormClosing use to keep the form
    ''' open.
    ''' </summary>
    Private Function regData() As Boolean
        Dim adpDemand As New DsDemandTableAdapters.Tbl_DemandTableAdapter()

        Dim ret As Boolean = False
        DsDemand.Tbl_Demand(0).Note = txtNote.Text
        DsDemand.Tbl_Demand(0).ChgDate = Now
        DsDemand.Tbl_Demand(0).ChgMachine = System.Net.Dns.GetHostName()
        Try
            adpDemand.Update(DsDemand.Tbl_Demand(0))
            MsgBox("登録が完了しました。", MsgBoxStyle.OkOnly, "登録")
            ret = True
            bChgFlg = False
        Catch ex As Exception
            MsgBox("登録に失敗しました。" & vbCrLf & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "登録")
            ret = False
        End Try
        Return ret
    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub FrmDemandDetail_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        btnClose.Focus()

        If bChgFlg Then
            ' Yes saves and cancels the close if the save fails, No closes without saving, and
            ' Cancel keeps the form open.
            Dim res As MsgBoxResult = MsgBox("請求書詳細は編集されています。" & vbCrLf & vbCrLf & "登録しますか？", MsgBoxStyle.YesNoCancel, "請求書詳細登録")
            If res = MsgBoxResult.Yes Then
                If Not regData() Then
                    e.Cancel = True
                End If
            ElseIf res = MsgBoxResult.Cancel Then
                e.Cancel = True
            End If
        End If
    End Sub

End Class
