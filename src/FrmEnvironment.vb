' Configuration screen for the per-document printers, paper trays and print margins, and for the
' database connection, all kept in My.Settings. The Load handler fills the printer lists from the
' installed printers, restores each saved printer, tray and margin, and decrypts the stored
' connection string into the server, database, user and password boxes. The form has one
' PrintDocument component, and every section sets its PrinterName in turn before reading that
' printer's paper sources. As a result, the last printer processed decides which printer the
' PrintDocument points at afterwards. The register button checks that every printer is chosen,
' tries the connection, and then calls regEnv to write and save all settings. The test-print
' buttons use the margins typed on screen without saving them first.
Imports System.Data.SqlClient
Imports System.Drawing.Printing.PrinterSettings
Imports System.ComponentModel

Public Class FrmEnvironment

    ''' <summary>
    ''' Runs through the five document sections in a fixed order (estimate, order, delivery, demand,
    ''' other) and then the database section. Each printer section follows the same pattern: match
    ''' the saved printer name, point the PrintDocument at it, rebuild the tray list, then match the
    ''' saved tray. The DB version lookup runs last and inside its own Try, so a failing query only
    ''' changes the label and never stops the form from opening.
    ''' </summary>
    Private Sub FrmEnvironment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'グループの識別が必要なため、MDI用フォームだが、コントロールボックスは非表示とする
        Me.MaximizeBox = False

        ' インストールされているプリンタ名の取得
        Dim prtName As Printing.PrinterSettings.StringCollection = Printing.PrinterSettings.InstalledPrinters
        Dim i As Integer

        Dim prtTray As Printing.PrinterSettings.PaperSourceCollection
        Dim iPrinter As String = ""
        Dim iTray As String = ""

        ' コンボボックスにセット
        For i = 0 To prtName.Count - 1
            ' All five printer combos get the same installed-printer list in the same order. A
            ' saved name is therefore either found in every combo or in none of them.
            cboEstimatePrinter.Items.Add(prtName(i))
            cboOrderPrinter.Items.Add(prtName(i))
            cboDeliveryPrinter.Items.Add(prtName(i))
            cboDemandPrinter.Items.Add(prtName(i))
            cboOtherPrinter.Items.Add(prtName(i))
        Next


        '---------------- 以下、セッティング情報から値を取得 -----------------

        '【見積書】 --------------------------------------------------------
        iPrinter = My.Settings.EstimatePrinter
        ' IndexOf returns -1 when the saved name is empty or the printer is no longer installed.
        ' In that case no printer is selected and the tray list stays empty. isReg then refuses to
        ' save until the user picks a printer for this section.
        If cboEstimatePrinter.Items.IndexOf(iPrinter) >= 0 Then
            'ポストバック時にセッティング情報から値を取得
            cboEstimatePrinter.SelectedIndex = cboEstimatePrinter.Items.IndexOf(iPrinter)

            'SelectedIndexfChangedイベントは、初期設定時に動かないのため、ここに記載。
            PrintDocument.PrinterSettings.PrinterName = iPrinter
            ' PaperSources is read only after PrinterName has been set, so the list holds the
            ' trays of the printer just selected and not the previous one.
            prtTray = PrintDocument.PrinterSettings.PaperSources
            cboEstimatePrinterTray.Items.Clear()
            For i = 0 To prtTray.Count - 1
                cboEstimatePrinterTray.Items.Add(prtTray(i).SourceName)
            Next
            ' The saved tray is matched by its SourceName text. For example, if "Tray 2" was saved
            ' but the printer now lists only "Auto" and "Tray 1", nothing is selected.
            iTray = My.Settings.EstimatePrinterTray
            If cboEstimatePrinterTray.Items.IndexOf(iTray) >= 0 Then
                'ポストバック時にセッティング情報から値を取得
                cboEstimatePrinterTray.SelectedIndex = cboEstimatePrinterTray.Items.IndexOf(iTray)
            Else
                'ポストバック時もセッティング情報から値を取得できない場合、空欄
                cboEstimatePrinterTray.SelectedValue = ""
            End If
        Else
            'ポストバック時にセッティング情報から値を取得
            cboEstimatePrinter.SelectedValue = ""
        End If

        '余白
        txtEstimateTop.Text = My.Settings.PrtEstimateTopMargin
        ' The margins are integer settings placed into the text boxes as text. The Validating
        ' handlers later require a non-negative integer, and regEnv converts the text back with
        ' CInt.
        txtEstimateLeft.Text = My.Settings.PrtEstimateLeftMargin

        '【注文書】--------------------------------------------------------------
        iPrinter = My.Settings.OrderPrinter
        ' The order printer uses the same restore steps as the estimate section, with its own
        ' settings and combos.
        If cboOrderPrinter.Items.IndexOf(iPrinter) >= 0 Then
            'ポストバック時にセッティング情報から値を取得
            cboOrderPrinter.SelectedIndex = cboOrderPrinter.Items.IndexOf(iPrinter)

            'SelectedIndexfChangedイベントは、初期設定時に動かないのため、ここに記載。
            PrintDocument.PrinterSettings.PrinterName = iPrinter
            prtTray = PrintDocument.PrinterSettings.PaperSources
            cboOrderPrinterTray.Items.Clear()
            For i = 0 To prtTray.Count - 1
                cboOrderPrinterTray.Items.Add(prtTray(i).SourceName)
            Next
            iTray = My.Settings.OrderPrinterTray
            If cboOrderPrinterTray.Items.IndexOf(iTray) >= 0 Then
                'ポストバック時にセッティング情報から値を取得
                cboOrderPrinterTray.SelectedIndex = cboOrderPrinterTray.Items.IndexOf(iTray)
            Else
                'ポストバック時もセッティング情報から値を取得できない場合、空欄
                cboOrderPrinterTray.SelectedValue = ""
            End If
        Else
            'ポストバック時にセッティング情報から値を取得
            cboOrderPrinter.SelectedValue = ""
        End If

        '余白
        txtOrderTop.Text = My.Settings.PrtOrderTopMargin
        txtOrderLeft.Text = My.Settings.PrtOrderLeftMargin

        '【納品書】--------------------------------------------------------------
        iPrinter = My.Settings.DeliveryPrinter
        ' Delivery section. Its margins are read from and written to the PrtInvoice settings and
        ' the txtInvoice boxes, not from settings named after delivery.
        If cboDeliveryPrinter.Items.IndexOf(iPrinter) >= 0 Then
            'ポストバック時にセッティング情報から値を取得
            cboDeliveryPrinter.SelectedIndex = cboDeliveryPrinter.Items.IndexOf(iPrinter)

            'SelectedIndexfChangedイベントは、初期設定時に動かないのため、ここに記載。
            PrintDocument.PrinterSettings.PrinterName = iPrinter
            prtTray = PrintDocument.PrinterSettings.PaperSources
            cboDeliveryPrinterTray.Items.Clear()
            For i = 0 To prtTray.Count - 1
                cboDeliveryPrinterTray.Items.Add(prtTray(i).SourceName)
            Next
            iTray = My.Settings.DeliveryPrinterTray
            If cboDeliveryPrinterTray.Items.IndexOf(iTray) >= 0 Then
                'ポストバック時にセッティング情報から値を取得
                cboDeliveryPrinterTray.SelectedIndex = cboDeliveryPrinterTray.Items.IndexOf(iTray)
            Else
                'ポストバック時もセッティング情報から値を取得できない場合、空欄
                cboDeliveryPrinterTray.SelectedValue = ""
            End If
        Else
            'ポストバック時にセッティング情報から値を取得
            cboDeliveryPrinter.SelectedValue = ""
        End If

        '余白
        txtInvoiceTop.Text = My.Settings.PrtInvoiceTopMargin
        txtInvoiceLeft.Text = My.Settings.PrtInvoiceLeftMargin


        '【請求書】--------------------------------------------------------------
        iPrinter = My.Settings.DemandPrinter
        ' The demand section repeats the same printer and tray restore with its own settings.
        If cboDemandPrinter.Items.IndexOf(iPrinter) >= 0 Then
            'ポストバック時にセッティング情報から値を取得
            cboDemandPrinter.SelectedIndex = cboDemandPrinter.Items.IndexOf(iPrinter)

            'SelectedIndexfChangedイベントは、初期設定時に動かないのため、ここに記載。
            PrintDocument.PrinterSettings.PrinterName = iPrinter
            prtTray = PrintDocument.PrinterSettings.PaperSources
            cboDemandPrinterTray.Items.Clear()
            For i = 0 To prtTray.Count - 1
                cboDemandPrinterTray.Items.Add(prtTray(i).SourceName)
            Next
            iTray = My.Settings.DemandPrinterTray
            If cboDemandPrinterTray.Items.IndexOf(iTray) >= 0 Then
                'ポストバック時にセッティング情報から値を取得
                cboDemandPrinterTray.SelectedIndex = cboDemandPrinterTray.Items.IndexOf(iTray)
            Else
                'ポストバック時もセッティング情報から値を取得できない場合、空欄
                cboDemandPrinterTray.SelectedValue = ""
            End If
        Else
            'ポストバック時にセッティング情報から値を取得
            cboDemandPrinter.SelectedValue = ""
        End If

        '余白
        txtDemandTop.Text = My.Settings.PrtDemandTopMargin
        txtDemandLeft.Text = My.Settings.PrtDemandLeftMargin

        '【その他】--------------------------------------------------------------
        iPrinter = My.Settings.OtherPrinter
        ' The "other" section restores only a printer and a tray. It has no margin boxes, and
        ' regEnv writes no margins for it.
        If cboOtherPrinter.Items.IndexOf(iPrinter) >= 0 Then
            'ポストバック時にセッティング情報から値を取得
            cboOtherPrinter.SelectedIndex = cboOtherPrinter.Items.IndexOf(iPrinter)

            'SelectedIndexfChangedイベントは、初期設定時に動かないのため、ここに記載。
            PrintDocument.PrinterSettings.PrinterName = iPrinter
            prtTray = PrintDocument.PrinterSettings.PaperSources
            cboOtherPrinterTray.Items.Clear()
            For i = 0 To prtTray.Count - 1
                cboOtherPrinterTray.Items.Add(prtTray(i).SourceName)
            Next
            iTray = My.Settings.OtherPrinterTray
            If cboOtherPrinterTray.Items.IndexOf(iTray) >= 0 Then
                'ポストバック時にセッティング情報から値を取得
                cboOtherPrinterTray.SelectedIndex = cboOtherPrinterTray.Items.IndexOf(iTray)
            Else
                'ポストバック時もセッティング情報から値を取得できない場合、空欄
                cboOtherPrinterTray.SelectedValue = ""
            End If
        Else
            'ポストバック時にセッティング情報から値を取得
            cboOtherPrinter.SelectedValue = ""
        End If


        '-------------------------------------------------------------------------------------------------------
        '                                               DB接続設定部分
        '-------------------------------------------------------------------------------------------------------
        If My.Settings.DBAuthMode <> "SQL" Then
            ' Any DBAuthMode value other than exactly "SQL", an empty value included, is treated
            ' as Windows authentication, and the credential boxes are disabled.
            rdbWindows.Checked = True
            rdbSQL.Checked = False

            txtUserName.Enabled = False
            txtPassword.Enabled = False

            ' An empty stored string means no connection was ever registered, so the Else branch
            ' fills in default server and database names instead of decrypting.
            If My.Settings.ConnectionString.Length > 0 Then
                '接続文字列を取得
                Dim dncstr As String = ClsCommonKeyCryptosystem.DecryptString(My.Settings.ConnectionString, ENCRYPTION_PASS)

                'サーバー名
                Dim split As String() = dncstr.Split(CChar(";"))
                ' The decrypted string is cut at ';' and each piece keeps the text after its last
                ' '='. For example, "Server=HOST\INST" becomes "HOST\INST". This depends on the
                ' server being the first piece and the database the second.
                txtServerName.Text = split(0).Substring(split(0).LastIndexOf("=") + 1)

                'DB名
                txtDbName.Text = split(1).Substring(split(1).LastIndexOf("=") + 1)

                'ユーザー名
                txtUserName.Text = ""

                'パスワード
                txtPassword.Text = ""
            Else
                ' These are first-run defaults shown only in the boxes. Nothing is saved until the
                ' register button is pressed.
                txtServerName.Text = "localhost\SQLEXPRESS"
                txtDbName.Text = "Salesup"
                txtUserName.Text = ""
                txtPassword.Text = ""
            End If

        Else
            rdbWindows.Checked = False
            rdbSQL.Checked = True

            txtUserName.Enabled = True
            txtPassword.Enabled = True

            ' In SQL mode the decrypted string is expected to have at least four ';'-separated
            ' pieces in the order server, database, user, password. Fewer pieces make the split
            ' index go out of range.
            If My.Settings.ConnectionString.Length > 0 Then
                '接続文字列を取得
                Dim dncstr As String = ClsCommonKeyCryptosystem.DecryptString(My.Settings.ConnectionString, ENCRYPTION_PASS)
                dncstr = ClsCommonKeyCryptosystem.DecryptString(My.Settings.ConnectionString, ENCRYPTION_PASS)

                'サーバー名
                Dim split As String() = dncstr.Split(CChar(";"))
                ' The server, database and user values take the text after the last '='. The
                ' password takes the text after the first '=', so a password that contains '='
                ' survives: "Password=a=b" gives "a=b", while the last-'=' rule would give only
                ' "b".
                txtServerName.Text = split(0).Substring(split(0).LastIndexOf("=") + 1)

                'DB名
                txtDbName.Text = split(1).Substring(split(1).LastIndexOf("=") + 1)

                'ユーザー名
                txtUserName.Text = split(2).Substring(split(2).LastIndexOf("=") + 1)

                'パスワード
                txtPassword.Text = split(3).Substring(split(3).IndexOf("=") + 1)

            Else
                txtServerName.Text = "localhost\SQLEXPRESS"
                txtDbName.Text = "Salesup"
                ' For a first run in SQL mode the user box is filled with "sa" and the password is
                ' left empty.
                txtUserName.Text = "sa"
                txtPassword.Text = ""
            End If

        End If


        'DBバージョンの取得
        Try
            ' The version text comes from the "DBVersion" property. Any exception, such as an
            ' unreachable database, shows the unknown label instead.
            lblDBVersion.Text = "DB Ver " & getPropertyValue("DBVersion")
        Catch ex As Exception
            lblDBVersion.Text = "DB Ver 不明"
        End Try

    End Sub

#Region "【見積書】コントロール"

    ''' <summary>
    ''' Runs when the user picks another estimate printer. It rebuilds the tray list for that
    ''' printer and reselects the tray saved in settings, not the tray shown on screen before the
    ''' change. This shares the form's single PrintDocument with every other section.
    ''' </summary>
    Private Sub cboEstimatePrinter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEstimatePrinter.SelectedIndexChanged
        Dim i As Integer
        ' SelectedItem is an Object holding the printer name string and is assigned directly to
        ' PrinterName.
        PrintDocument.PrinterSettings.PrinterName = cboEstimatePrinter.SelectedItem
        Dim prtTray As Printing.PrinterSettings.PaperSourceCollection = PrintDocument.PrinterSettings.PaperSources
        cboEstimatePrinterTray.Items.Clear()
        For i = 0 To prtTray.Count - 1
            cboEstimatePrinterTray.Items.Add(prtTray(i).SourceName)
        Next
        ' Because the saved tray is looked up by name, switching to a printer that has a source
        ' with the same name keeps that tray selected.
        Dim iTray As String = My.Settings.EstimatePrinterTray
        If cboEstimatePrinterTray.Items.IndexOf(iTray) >= 0 Then
            cboEstimatePrinterTray.SelectedIndex = cboEstimatePrinterTray.Items.IndexOf(iTray)
        Else
            ' Clearing Text leaves the tray combo with no visible selection. regEnv then stores an
            ' empty tray for this document.
            cboEstimatePrinterTray.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Keeps focus in the box until it holds a non-negative integer.
    ''' </summary>
    Private Sub txtEstimateTop_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtEstimateTop.Validating
        ' OrElse stops the check before CInt when isInt32 rejects the text, so CInt only sees text
        ' that passed. For example, "12" passes, while "-3" and "abc" are rejected.
        If isInt32(txtEstimateTop.Text) = False OrElse CInt(txtEstimateTop.Text) < 0 Then
            MsgBox("0以上の数値を入力してください。", MsgBoxStyle.OkOnly, "見積書 余白")
            e.Cancel = True
            Return
        End If
    End Sub

    Private Sub txtEstimateLeft_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtEstimateLeft.Validating
        If isInt32(txtEstimateLeft.Text) = False OrElse CInt(txtEstimateLeft.Text) < 0 Then
            MsgBox("0以上の数値を入力してください。", MsgBoxStyle.OkOnly, "見積書 余白")
            e.Cancel = True
            Return
        End If
    End Sub

    ''' <summary>
    ''' Test print of an estimate. It builds one header row filled with zeros, empty strings and the
    ''' current time, and prints it with the margins currently typed on screen. The margins do not
    ''' have to be saved first.
    ''' </summary>
    Private Sub btnPrtEstimate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrtEstimate.Click

        Dim dt As New DsEstimate.Tbl_EstimateDataTable
        Dim row As DsEstimate.Tbl_EstimateRow

        Dim prtEstimate As New ClsPrtEstimate

        row = dt.NewTbl_EstimateRow

        ' Each column is given a value before the row is added, so no column is left unset in the
        ' test row.
        row.EstimateNo = 0
        row.EstimateDate = Now
        row.Subject = ""
        row.CustomerCD = 0
        row.ContactFor = ""
        row.Honorific = ""
        row.StaffCD = 0
        row.Price = 0
        row.Tax = 0
        row.TotalPrice = 0
        row.Cost = 0
        row.TaxRate = 0
        row.DeliveryDate = ""
        row.DeliveryPlace = ""
        row.PaymentWay = ""
        row.EffectiveDate = ""
        row.Note = ""
        row.TotalPrintFlg = True
        row.RegDate = Now
        row.RegMachine = ""

        ' The row must be added to the table before printing, because prtEstimate receives the
        ' whole table and not the row.
        dt.AddTbl_EstimateRow(row)

        ' The text box strings go straight to setMargin, and the right and bottom margins are
        ' fixed at 0, matching what regEnv stores.
        prtEstimate.setMargin(txtEstimateTop.Text, txtEstimateLeft.Text, 0, 0)

        ' An empty detail table is passed, so the test page has a header and no item lines.
        prtEstimate.prtEstimate(dt, New DsEstimate.Tbl_EstimateDetailDataTable, "")
    End Sub


    ''' <summary>
    ''' Restores the default margins of 10 (top) and 5 (left). These only change the text boxes
    ''' until register is pressed.
    ''' </summary>
    Private Sub btnEstimateSetDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEstimateSetDefault.Click
        txtEstimateTop.Text = CStr(10)
        txtEstimateLeft.Text = CStr(5)
    End Sub

#End Region

#Region "【注文書】コントロール"

    ''' <summary>
    ''' Order printer change. It rebuilds the tray list and reselects the saved order tray by name,
    ''' or clears the combo when no source has that name.
    ''' </summary>
    Private Sub cboOrderPrinter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOrderPrinter.SelectedIndexChanged
        Dim i As Integer
        PrintDocument.PrinterSettings.PrinterName = cboOrderPrinter.SelectedItem
        Dim prtTray As Printing.PrinterSettings.PaperSourceCollection = PrintDocument.PrinterSettings.PaperSources
        cboOrderPrinterTray.Items.Clear()
        For i = 0 To prtTray.Count - 1
            cboOrderPrinterTray.Items.Add(prtTray(i).SourceName)
        Next
        Dim iTray As String = My.Settings.OrderPrinterTray
        If cboOrderPrinterTray.Items.IndexOf(iTray) >= 0 Then
            cboOrderPrinterTray.SelectedIndex = cboOrderPrinterTray.Items.IndexOf(iTray)
        Else
            cboOrderPrinterTray.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same non-negative integer check as the estimate margins, with an order-form message title.
    ''' </summary>
    Private Sub txtOrderTop_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtOrderTop.Validating
        If isInt32(txtOrderTop.Text) = False OrElse CInt(txtOrderTop.Text) < 0 Then
            MsgBox("0以上の数値を入力してください。", MsgBoxStyle.OkOnly, "注文書 余白")
            e.Cancel = True
            Return
        End If
    End Sub

    Private Sub txtOrderLeft_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtOrderLeft.Validating
        If isInt32(txtOrderLeft.Text) = False OrElse CInt(txtOrderLeft.Text) < 0 Then
            MsgBox("0以上の数値を入力してください。", MsgBoxStyle.OkOnly, "注文書 余白")
            e.Cancel = True
            Return
        End If
    End Sub

    ''' <summary>
    ''' Test print of an order form. It builds one dummy header row and passes an empty detail
    ''' table, using the on-screen margins with right and bottom set to 0.
    ''' </summary>
    Private Sub btnPrtOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrtOrder.Click
        Dim dta As New DsOrder.Tbl_OrderDataTable
        Dim row As DsOrder.Tbl_OrderRow

        Dim prtOrder As New ClsPrtOrder

        row = dta.NewTbl_OrderRow

        row.OrderNo = 0
        row.OrderDate = Now
        row.Subject = ""
        row.SupplierCD = 0
        row.ContactFor = ""
        row.Honorific = ""
        row.StaffCD = 0
        row.Price = 0
        row.Tax = 0
        row.TotalPrice = 0
        row.TaxRate = 0
        row.DeliveryDate = ""
        row.DeliveryPlace = ""
        row.PaymentWay = ""
        row.Other = ""
        row.Note = ""
        row.EstimateNo = ""
        row.RegDate = Now
        row.RegMachine = ""
        dta.AddTbl_OrderRow(row)

        prtOrder.setMargin(txtOrderTop.Text, txtOrderLeft.Text, 0, 0)

        prtOrder.prtOrder(dta, New DsOrder.Tbl_OrderDetailDataTable, "")
    End Sub

    ''' <summary>
    ''' Default order margins are 10 top and 5 left.
    ''' </summary>
    Private Sub btnOrderSetDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrderSetDefault.Click
        txtOrderTop.Text = CStr(10)
        txtOrderLeft.Text = CStr(5)
    End Sub

#End Region

#Region "【納品書】コントロール"

    ''' <summary>
    ''' Delivery printer change. It rebuilds the tray list and reselects the saved delivery tray by
    ''' name.
    ''' </summary>
    Private Sub cboDeliveryPrinter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDeliveryPrinter.SelectedIndexChanged
        Dim i As Integer

        '2012/03/26 / 納品書印刷機能が追加されたため、『ClsPrtInvoice』の修正を行った。
        PrintDocument.PrinterSettings.PrinterName = cboDeliveryPrinter.SelectedItem

        Dim prtTray As Printing.PrinterSettings.PaperSourceCollection = PrintDocument.PrinterSettings.PaperSources
        cboDeliveryPrinterTray.Items.Clear()
        For i = 0 To prtTray.Count - 1
            cboDeliveryPrinterTray.Items.Add(prtTray(i).SourceName)
        Next
        Dim iTray As String = My.Settings.DeliveryPrinterTray
        If cboDeliveryPrinterTray.Items.IndexOf(iTray) >= 0 Then
            cboDeliveryPrinterTray.SelectedIndex = cboDeliveryPrinterTray.Items.IndexOf(iTray)
        Else
            cboDeliveryPrinterTray.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Validates the delivery top margin. The box is named for invoices because it feeds the
    ''' PrtInvoice settings.
    ''' </summary>
    Private Sub txtInvoiceTop_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtInvoiceTop.Validating
        If isInt32(txtInvoiceTop.Text) = False OrElse CInt(txtInvoiceTop.Text) < 0 Then
            MsgBox("0以上の数値を入力してください。", MsgBoxStyle.OkOnly, "納品書 余白")
            e.Cancel = True
            Return
        End If
    End Sub

    Private Sub txtInvoiceLeft_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtInvoiceLeft.Validating
        If isInt32(txtInvoiceLeft.Text) = False OrElse CInt(txtInvoiceLeft.Text) < 0 Then
            MsgBox("0以上の数値を入力してください。", MsgBoxStyle.OkOnly, "納品書 余白")
            e.Cancel = True
            Return
        End If
    End Sub

    ''' <summary>
    ''' Test print for the delivery section. It uses a dummy sales header row, an empty sales detail
    ''' table and the margins from the txtInvoice boxes.
    ''' </summary>
    Private Sub btnPrtInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrtInvoice.Click
        Dim dta As New DsSales.Tbl_SalesDataTable
        Dim row As DsSales.Tbl_SalesRow

        Dim prtInvoice As New ClsPrtInvoice

        row = dta.NewTbl_SalesRow

        row.SalesNo = 0
        row.SalesDate = Now
        row.Subject = ""
        row.CustomerCD = 0
        row.ContactFor = ""
        row.Honorific = ""
        row.StaffCD = 0
        row.Price = 0
        row.Tax = 0
        row.TaxRate = 0
        row.TotalPrice = 0
        row.Cost = 0
        row.Note = ""
        row.TotalPrintFlg = True
        row.RegDate = Now
        row.RegMachine = ""
        row.EstimateNo = ""
        dta.AddTbl_SalesRow(row)

        prtInvoice.setMargin(txtInvoiceTop.Text, txtInvoiceLeft.Text, 0, 0)

        prtInvoice.prtInvoice(dta, New DsSales.Tbl_SalesDetailDataTable, "")
    End Sub

    ''' <summary>
    ''' The delivery defaults are 5 top and 5 left. Unlike the other forms, the top default here is
    ''' not 10.
    ''' </summary>
    Private Sub btnInvoiceSetDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoiceSetDefault.Click
        txtInvoiceTop.Text = CStr(5)
        txtInvoiceLeft.Text = CStr(5)
    End Sub

#End Region

#Region "【請求書】コントロール"

    ''' <summary>
    ''' Demand printer change. It rebuilds the tray list and reselects the saved demand tray by
    ''' name.
    ''' </summary>
    Private Sub cboDemandPrinter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDemandPrinter.SelectedIndexChanged
        Dim i As Integer
        PrintDocument.PrinterSettings.PrinterName = cboDemandPrinter.SelectedItem
        Dim prtTray As Printing.PrinterSettings.PaperSourceCollection = PrintDocument.PrinterSettings.PaperSources
        cboDemandPrinterTray.Items.Clear()
        For i = 0 To prtTray.Count - 1
            cboDemandPrinterTray.Items.Add(prtTray(i).SourceName)
        Next
        Dim iTray As String = My.Settings.DemandPrinterTray
        If cboDemandPrinterTray.Items.IndexOf(iTray) >= 0 Then
            cboDemandPrinterTray.SelectedIndex = cboDemandPrinterTray.Items.IndexOf(iTray)
        Else
            cboDemandPrinterTray.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Validates the demand top margin as a non-negative integer.
    ''' </summary>
    Private Sub txtDemandTop_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDemandTop.Validating
        If isInt32(txtDemandTop.Text) = False OrElse CInt(txtDemandTop.Text) < 0 Then
            MsgBox("0以上の数値を入力してください。", MsgBoxStyle.OkOnly, "請求書 余白")
            e.Cancel = True
            Return
        End If
    End Sub

    Private Sub txtDemandLeft_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDemandLeft.Validating
        If isInt32(txtDemandLeft.Text) = False OrElse CInt(txtDemandLeft.Text) < 0 Then
            MsgBox("0以上の数値を入力してください。", MsgBoxStyle.OkOnly, "請求書 余白")
            e.Cancel = True
            Return
        End If
    End Sub

    ''' <summary>
    ''' Demand test print goes through a preview form instead of printing directly. The data set
    ''' contains only the company information row, filled from stored properties.
    ''' </summary>
    Private Sub btnPrtDemand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrtDemand.Click
        Dim demand As New DsPrtDemand
        Dim corpRow As DsPrtDemand.CorporateInfRow
        Dim previewForm As FrmPreview

        ' NewRow returns a generic DataRow, and here it is assigned to the typed CorporateInfRow
        ' variable.
        corpRow = demand.CorporateInf.NewRow
        corpRow.ZipCD = getPropertyValue("CorporationZipCD")
        corpRow.Address = getPropertyValue("CorporationAddress")
        corpRow.Building = getPropertyValue("CorporationBuilding")
        corpRow.CorporateName = getPropertyValue("CorporationName")
        corpRow.Tel = getPropertyValue("CorporationTel")
        corpRow.Fax = getPropertyValue("CorporationFax")
        demand.CorporateInf.AddCorporateInfRow(corpRow)

        'プレビューフォームのインスタンスを作成する
        previewForm = New FrmPreview("請求書", demand)
        'マージン設定を行う
        previewForm.setMargin(txtDemandTop.Text, txtDemandLeft.Text, 0, 0)

        '呼び出し元フォームを非表示にする
        Me.Visible = False
        'プレビューフォームを表示する
        previewForm.ShowDialog()
        ' This form stays hidden while the modal preview is open. The preview is disposed before
        ' this form is shown again, so each click creates a new preview.
        previewForm.Dispose()
        '非表示にしていたフォームを表示する
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' Default demand margins are 10 top and 5 left.
    ''' </summary>
    Private Sub btnDemandSetDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDemandSetDefault.Click
        txtDemandTop.Text = CStr(10)
        txtDemandLeft.Text = CStr(5)
    End Sub

#End Region

#Region "【その他】コントロール"

    ''' <summary>
    ''' "Other" printer change. It rebuilds the tray list and reselects the saved tray by name. This
    ''' section has no margins or test print.
    ''' </summary>
    Private Sub cboOtherPrinter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOtherPrinter.SelectedIndexChanged
        Dim i As Integer
        PrintDocument.PrinterSettings.PrinterName = cboOtherPrinter.SelectedItem
        Dim prtTray As Printing.PrinterSettings.PaperSourceCollection = PrintDocument.PrinterSettings.PaperSources
        cboOtherPrinterTray.Items.Clear()
        For i = 0 To prtTray.Count - 1
            cboOtherPrinterTray.Items.Add(prtTray(i).SourceName)
        Next
        Dim iTray As String = My.Settings.OtherPrinterTray
        If cboOtherPrinterTray.Items.IndexOf(iTray) >= 0 Then
            cboOtherPrinterTray.SelectedIndex = cboOtherPrinterTray.Items.IndexOf(iTray)
        Else
            cboOtherPrinterTray.Text = ""
        End If
    End Sub

#End Region

#Region "【環境設定】保存・終了"


    ''' <summary>
    ''' Only changes whether the credential boxes are enabled. The authentication mode itself is
    ''' decided from rdbWindows.Checked when registering.
    ''' </summary>
    Private Sub rdbWindows_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbWindows.CheckedChanged
        txtUserName.Enabled = False
        txtPassword.Enabled = False
    End Sub

    ''' <summary>
    ''' Enables the user and password boxes for SQL authentication. The Load handler also sets these
    ''' flags directly when it restores the mode.
    ''' </summary>
    Private Sub rdbSQL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbSQL.CheckedChanged
        txtUserName.Enabled = True
        txtPassword.Enabled = True
    End Sub

    ''' <summary>
    ''' The order is: required-printer check, then building the connection string from the current
    ''' mode, then a trial connection, then regEnv, then closing the form. If the trial fails, the
    ''' user can still save. Answering No leaves every setting untouched and keeps the form open.
    ''' </summary>
    Private Sub btnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg.Click
        Dim connectionString As String

        '未設定チェック
        If isReg() = False Then
            ' When isReg fails it has already shown its message, so nothing is tested or saved.
            Return
        End If

        '接続文字列を取得
        If rdbWindows.Checked Then
            ' The same builder functions are called again inside regEnv. The string tested here
            ' and the string saved there come from the same inputs.
            connectionString = getSQLConnWinAuthConnStr(txtServerName.Text, txtDbName.Text)
        Else
            connectionString = getSQLConnSqlAuthConnStr(txtServerName.Text, txtDbName.Text, txtUserName.Text, txtPassword.Text)
        End If

        'DBに接続した場合のみ、接続文字列を保存する
        Try
            ' Opening and closing a connection is only a reachability check. No query is run.
            Dim testCmd As New SqlClient.SqlConnection(connectionString)
            testCmd.Open()
            testCmd.Close()

        Catch ex As Exception
            'DB接続確認後、所定の操作を行えるように、接続失敗しても強制的に保存に移行
            If MsgBox("DBへの接続に失敗しましたが" & vbCrLf & "DB接続情報を保存しますか？", vbYesNo, "登録チェック") = MsgBoxResult.No Then
                ' Returns before regEnv, so nothing, printer settings included, is written.
                Return
            End If

        End Try

        '設定値の内容登録
        regEnv()

        ' Reached after regEnv has saved. The form then closes, and the saved values are read on
        ' the next open.
        MsgBox("登録完了しました。", , "登録")

        Me.Close()
    End Sub

    ''' <summary>
    ''' Collects one message line for each section without a printer, then shows them together. For
    ''' example, if both the estimate and demand printers are missing, both lines appear in one box.
    ''' Trays are never required.
    ''' </summary>
    Private Function isReg() As Boolean
        Dim msg As String = ""
        If IsNothing(cboEstimatePrinter.SelectedItem) Then
            msg = msg & "●見積書のプリンタを設定してください。" & vbNewLine
        End If
        If IsNothing(cboOrderPrinter.SelectedItem) Then
            msg = msg & "●注文書のプリンタを設定してください。" & vbNewLine
        End If
        If IsNothing(cboDeliveryPrinter.SelectedItem) Then
            msg = msg & "●納品書・受領書のプリンタを設定してください。" & vbNewLine
        End If
        If IsNothing(cboDemandPrinter.SelectedItem) Then
            msg = msg & "●請求書のプリンタを設定してください。" & vbNewLine
        End If
        If IsNothing(cboOtherPrinter.SelectedItem) Then
            msg = msg & "●その他のプリンタを設定してください。" & vbNewLine
        End If

        ' An empty message means all five printers are selected.
        If msg.Length > 0 Then
            isReg = False
            MsgBox(msg, , "登録チェック")
            Return isReg
        End If
        isReg = True
    End Function

    ''' <summary>
    ''' Writes every on-screen value into My.Settings. It assumes isReg has passed and that the
    ''' margin boxes hold integers, because CInt throws on any other text. The encrypted connection
    ''' string is stored and Save is called.
    ''' </summary>
    Private Sub regEnv()

        '【見積書】--------------------------------------------------------------
        My.Settings.EstimatePrinter = cboEstimatePrinter.SelectedItem
        ' A printer with no tray selected stores an empty tray name. Load then finds no matching
        ' tray and leaves the tray unselected.
        If IsNothing(cboEstimatePrinterTray.SelectedItem) = False Then
            My.Settings.EstimatePrinterTray = cboEstimatePrinterTray.SelectedItem
        Else
            My.Settings.EstimatePrinterTray = ""
        End If

        '【注文書】--------------------------------------------------------------
        My.Settings.OrderPrinter = cboOrderPrinter.SelectedItem
        If IsNothing(cboOrderPrinterTray.SelectedItem) = False Then
            My.Settings.OrderPrinterTray = cboOrderPrinterTray.SelectedItem
        Else
            My.Settings.OrderPrinterTray = ""
        End If

        '【納品書】--------------------------------------------------------------
        My.Settings.DeliveryPrinter = cboDeliveryPrinter.SelectedItem
        If IsNothing(cboDeliveryPrinterTray.SelectedItem) = False Then
            My.Settings.DeliveryPrinterTray = cboDeliveryPrinterTray.SelectedItem
        Else
            My.Settings.DeliveryPrinterTray = ""
        End If

        '【請求書】--------------------------------------------------------------
        My.Settings.DemandPrinter = cboDemandPrinter.SelectedItem
        If IsNothing(cboDemandPrinterTray.SelectedItem) = False Then
            My.Settings.DemandPrinterTray = cboDemandPrinterTray.SelectedItem
        Else
            My.Settings.DemandPrinterTray = ""
        End If

        '【その他】--------------------------------------------------------------
        My.Settings.OtherPrinter = cboOtherPrinter.SelectedItem
        If IsNothing(cboOtherPrinterTray.SelectedItem) = False Then
            My.Settings.OtherPrinterTray = cboOtherPrinterTray.SelectedItem
        Else
            My.Settings.OtherPrinterTray = ""
        End If
        '-------------------------------------------------------------------------------------------------------
        '               各種帳票印刷　印刷領域の設定 　※どの用紙を宛てるか保存後に決定する
        '-------------------------------------------------------------------------------------------------------
        '見積
        My.Settings.PrtEstimateTopMargin = CInt(txtEstimateTop.Text)
        ' Only the top and left margins come from the screen. Right and bottom are stored as 0 for
        ' every document.
        My.Settings.PrtEstimateLeftMargin = CInt(txtEstimateLeft.Text)
        ' The same 0 is passed to setMargin by the test-print buttons, so the test page and the
        ' saved settings agree.
        My.Settings.PrtEstimateRightMargin = 0
        My.Settings.PrtEstimateBottomMargin = 0

        '注文書

        '2012/04/05 /ポートレート印刷できるように注文書にも設定項目を追加する
        My.Settings.PrtOrderTopMargin = CInt(txtOrderTop.Text)
        My.Settings.PrtOrderLeftMargin = CInt(txtOrderLeft.Text)
        My.Settings.PrtOrderRightMargin = 0
        My.Settings.PrtOrderBottomMargin = 0

        '納品書

        '2012/03/27 / 納品書印刷機能が追加されたため、『ClsPrtInvoice』の修正を行った。
        My.Settings.PrtInvoiceTopMargin = CInt(txtInvoiceTop.Text)
        My.Settings.PrtInvoiceLeftMargin = CInt(txtInvoiceLeft.Text)
        My.Settings.PrtInvoiceRightMargin = 0
        My.Settings.PrtInvoiceBottomMargin = 0

        '請求書
        My.Settings.PrtDemandTopMargin = CInt(txtDemandTop.Text)
        My.Settings.PrtDemandLeftMargin = CInt(txtDemandLeft.Text)
        My.Settings.PrtDemandRightMargin = 0
        My.Settings.PrtDemandBottomMargin = 0


        '-------------------------------------------------------------------------------------------------------
        '                                               DB接続設定部分
        '-------------------------------------------------------------------------------------------------------
        Dim connectionString As String
        Dim enbstr As String

        '接続文字列を取得
        If rdbWindows.Checked Then
            connectionString = modDbTools.getSQLConnWinAuthConnStr(txtServerName.Text, txtDbName.Text)
            My.Settings.DBAuthMode = "Windows"
        Else
            connectionString = modDbTools.getSQLConnSqlAuthConnStr(txtServerName.Text, txtDbName.Text, txtUserName.Text, txtPassword.Text)
            My.Settings.DBAuthMode = "SQL"
        End If

        '取得した接続文字列を保存
        enbstr = ClsCommonKeyCryptosystem.EncryptString(connectionString, ENCRYPTION_PASS)
        ' Only the encrypted form is kept in the persisted ConnectionString setting. Load decrypts
        ' it with the same ENCRYPTION_PASS.
        My.Settings.ConnectionString = enbstr
        ' DBConnectionString is assigned the plain string only after Save has run, so that
        ' assignment is not part of this Save call.
        My.Settings.Save()

        '取得した接続文字列を直接セット(こうすると動的に文字列が変更されるようです)
        My.Settings("DBConnectionString") = connectionString

    End Sub

    ''' <summary>
    ''' Opens the license form modally and disposes it when it closes. This form stays visible
    ''' behind it.
    ''' </summary>
    Private Sub btnLicenseInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLicenseInfo.Click
        Dim objForm As FrmLicenseMng = New FrmLicenseMng()
        objForm.ShowDialog()
        objForm.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the database management form modally and hides this form until it closes.
    ''' </summary>
    Private Sub btnDBMng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDBMng.Click
        'バックアップ・リストア用フォームのインスタンスの作成
        Dim dbForm As FrmDataBaseMng
        ' Passes this form to the constructor, so the database form has a reference to this form.
        dbForm = New FrmDataBaseMng(Me)    '自身(環境設定画面)を引数にしてフォームを開く

        '環境設定画面を非表示にする
        Me.Visible = False

        'バックアップ・リストア用フォームショー
        dbForm.ShowDialog()
        ' Disposed before this form is made visible again, so each click opens a new database
        ' form.
        dbForm.Dispose()

        '環境設定画面を非表示を戻す
        Me.Visible = True
    End Sub


#End Region

    ''' <summary>
    ''' Closes without calling regEnv. Any changes made on screen since the last register are
    ''' discarded.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
