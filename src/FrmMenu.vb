' Main menu form that controls startup and then opens each business screen as a modal dialog.
' Started with the restore argument, it shows only the restore screen and exits. Otherwise it
' runs, in order, a registry timestamp check, a single-instance check using a named mutex and a
' temp lock file, a DB connection and version check, and a license expiration check, and it closes
' itself when a blocking check fails. The license form created during load stays in a field, and
' the visibility handler uses it to recheck the license key each time the menu reappears. Every
' menu button hides the menu, shows one screen modally, disposes it and shows the menu again, so
' each return passes through that recheck.
Imports Microsoft.Win32
Imports System.IO.File
Imports System.Windows.Forms
Imports System.Environment


Public Class FrmMenu
    ''' <summary>
    ''' Held for the process lifetime so the named mutex taken in Load stays owned by this instance;
    ''' a later instance's zero-timeout WaitOne then returns False.
    ''' </summary>
    Dim objMutex As System.Threading.Mutex
    ''' <summary>
    ''' Kept open so the byte-range lock on the temp lock file lasts as long as this instance;
    ''' closing it would release the lock and let a second instance pass the check.
    ''' </summary>
    Dim objLockFile As System.IO.FileStream
    ''' <summary>
    ''' Created in Load and used afterwards by VisibleChanged; it stays Nothing until Load reaches
    ''' the license step.
    ''' </summary>
    Dim frmLicenseMng As FrmLicenseMng

    Private Sub FrmMenu_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' Element 0 is the executable path, so a user argument exists only when the length exceeds
        ' 1; btnRestore_Click passes the restore argument.
        Dim cmdArgs() As String = Environment.GetCommandLineArgs()
        If 1 < cmdArgs.Length Then
            If cmdArgs(1) = "restore" Then
                ' Restore mode returns before the registry, single-instance and DB checks, so the
                ' new process does not depend on the launching menu having released its mutex or
                ' lock first.
                Dim frmRestore As New FrmRestore

                ' 閉じた画面は破棄する（Monoでは破棄しなかった画面を終了時のファイナライザが破棄し、画面が表示した
                ' メッセージボックスとの所有関係を外すときに、先に解放されたフォントで画面をレイアウトして異常終了する）
                frmRestore.ShowDialog()
                frmRestore.Dispose()
                Me.Close()
                Me.Dispose()
                Return
            End If
        End If

        ' A False result means the registry value could not be written; setRegistryInit has
        ' already shown its run-as-administrator message, and the form closes.
        If Not setRegistryInit() Then
            Me.Close()
            Me.Dispose()
            Return
        End If

        Dim sqlServer As String = ""

        'ユーザー設定を読取る
        Dim adapter As New DsPropertyTableAdapters.Mst_PropertyTableAdapter
        Dim table As New DsProperty.Mst_PropertyDataTable

        ' Initially-owned is False, so ownership comes only from the zero-timeout WaitOne; a False
        ' return means another holder exists.
        objMutex = New System.Threading.Mutex(False, My.Application.Info.AssemblyName)
        Dim isRunning As Boolean = objMutex.WaitOne(0, False) = False
        ' Monoでは名前付きMutexがプロセス間で共有されないため、ロックファイルの排他ロックでも判定する
        objLockFile = New System.IO.FileStream(System.IO.Path.Combine(System.IO.Path.GetTempPath(), My.Application.Info.AssemblyName & ".lock"), System.IO.FileMode.OpenOrCreate, System.IO.FileAccess.ReadWrite, System.IO.FileShare.ReadWrite)
        Try
            objLockFile.Lock(0, 1)
        Catch ex As System.IO.IOException
            isRunning = True
        End Try
        If isRunning Then
            Dim Msg As String
            Msg = "すでに " & My.Application.Info.AssemblyName & " が起動しています。"
            MsgBox(Msg, MsgBoxStyle.OkOnly, _
                   My.Application.Info.AssemblyName & " 起動エラー")
            Me.Close()
            Return
        End If

        Me.MaximizeBox = False

        lblVersion.Text = "Ver " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build

        ' An empty stored setting leaves the connection string empty instead of passing it to
        ' DecryptString.
        If My.Settings.ConnectionString.Length > 0 Then
            sqlServer = ClsCommonKeyCryptosystem.DecryptString(My.Settings.ConnectionString, ENCRYPTION_PASS)
        End If
        ' Written before any DB access in this method, so the query below runs after the decrypted
        ' value is in place.
        My.Settings.Item("DBConnectionString") = sqlServer

        Try
            ' Any exception from this query or from the version comparison below goes to the outer
            ' Catch and shows the connection-error message; startup then still continues to the
            ' license check.
            adapter.FillByPropertyKey(table, "CorporationName")

            Dim dbVersionText As String
            ' A failure reading the DBVersion property counts the same as an empty value, not as a
            ' connection error.
            Try
                dbVersionText = getPropertyValue("DBVersion")
            Catch ex As Exception
                dbVersionText = Nothing
            End Try
            If Not IsNothing(dbVersionText) AndAlso dbVersionText.Length > 0 Then
                ' Only major and minor are compared, so program 1.6.3 matches DB 1.6 while DB 1.5
                ' triggers the warning; a mismatch only warns, and startup goes on.
                Dim srcVersionText As String = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor
                If dbVersionText <> srcVersionText Then
                    Dim Msg As String
                    Msg = "solnetor Version " & srcVersionText & "シリーズ" & vbCrLf & _
                        "solnetor DB Version " & dbVersionText
                    MsgBox("solnetor(画面)とサレスプ DBのバージョンが違います。" & vbCrLf & _
                           "同じバージョンをご利用ください。" & vbCrLf & vbCrLf & _
                           Msg, _
                           MsgBoxStyle.OkOnly, _
                           "バージョンが違います")
                End If
            Else
                ' Reached when DBVersion is Nothing or empty; the message takes that to mean a DB
                ' older than 1.6.
                Dim Msg As String
                Msg = "DBバージョンの取得に失敗しました。"
                MsgBox(Msg & vbCrLf & _
                       "DBバージョンは1.6より前です。" & vbCrLf & vbCrLf & _
                       "プログラムとDBを同じバージョンにしてご利用ください。", _
                       MsgBoxStyle.OkOnly, _
                       Msg)
            End If

        Catch ex As Exception
            MsgBox("DBへの接続に失敗しました。" & vbCrLf & vbCrLf & _
                    "環境設定画面でDB接続設定を行ってください", _
                   MsgBoxStyle.OkOnly, _
                   "DB接続エラー")
        End Try

        ' Kept in the field so regLicenseKey and VisibleChanged can still use it after its dialog
        ' is disposed.
        frmLicenseMng = New FrmLicenseMng
        Dim licenseDate As DateTime = frmLicenseMng.getLicenseExpirationDate()
        ' The dialog opens when expiration falls on or before the same calendar day next month;
        ' for example, an expiry 20 days away opens it, and one 40 days away does not.
        If licenseDate <= Now.AddMonths(1).Date Then
            ''' 1. 期限が過ぎているか
            ''' 2. 試用期間であるか　
            ''' 3. 期限30日前
            Dim dlgResult As DialogResult = frmLicenseMng.ShowDialog()
            ' ライセンスの確認は画面の部品を使わないため、破棄した後も呼べる
            frmLicenseMng.Dispose()

            Dim dayOfTrial As Integer = frmLicenseMng.getTrialRemainingDays()
            ' Comparing a DateTime with Nothing tests for DateTime.MinValue, so a missing
            ' expiration counts as expired; startup stops only if trial days are also negative and
            ' the dialog was cancelled, so an expired license with 5 trial days left still starts.
            If licenseDate = Nothing OrElse licenseDate < Now.Date Then
                If dayOfTrial < 0 AndAlso dlgResult = DialogResult.Cancel Then
                    Me.Close()
                    Me.Dispose()
                    Return
                End If
            End If
        End If

        ' Runs on every normal start, whether or not the license dialog was shown.
        frmLicenseMng.regLicenseKey()

    End Sub

    ''' <summary>
    ''' Keeps an encrypted timestamp in a LocalMachine subkey. If the value is missing or its
    ''' decrypted text is not a date, the current time is written. A stored time more than 10 days
    ''' after today is overwritten with a fixed 1900 value, and any other stored date is kept.
    ''' Returns False only when a write fails, after showing a run-as-administrator message.
    ''' </summary>
    Private Function setRegistryInit() As Boolean
        Dim fnret As Boolean
        Dim regValue As String

        Dim regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine

        regKey = regKey.OpenSubKey("Software\SyriLor\SalesUp")
        If Not IsNothing(regKey) Then
            ' A missing value yields the empty default, which leads to the write branch below.
            regValue = CStr(regKey.GetValue("DataAccessParam", ""))
            regKey.Close()
        Else
            regValue = ""
        End If
        Dim dateValue As String
        If regValue.Trim.Length > 0 Then
            dateValue = ClsCommonKeyCryptosystem.DecryptString(regValue, ENCRYPTION_PASS)
        Else
            dateValue = ""
        End If

        ' The empty string is not a date, so an absent value takes the Else branch.
        If isDate(dateValue) Then
            Dim setDate As DateTime = DateTime.Parse(dateValue)
            Try
                ' Example: a stored date 15 days after today is later than today plus 10 days and
                ' is overwritten, while one 5 days after today is kept unchanged.
                If setDate > (Now.AddDays(10)).Date Then
                    regValue = ClsCommonKeyCryptosystem.EncryptString("1900/01/01 00:00:00", ENCRYPTION_PASS)
                    regKey = Microsoft.Win32.Registry.LocalMachine

                    ' This branch is reached only when the subkey was found during the read step,
                    ' so it is reopened writable without a create fallback.
                    regKey = regKey.OpenSubKey("Software\SyriLor\SalesUp", Microsoft.Win32.RegistryKeyPermissionCheck.ReadWriteSubTree)
                    regKey.SetValue("DataAccessParam", regValue)
                    regKey.Close()

                End If
                fnret = True
            Catch ex As Exception
                MsgBox("管理者として実行してください。", MsgBoxStyle.OkOnly, "エラー")
                fnret = False
            End Try

        Else
            Try
                ' Stores the current time in the yyyy/MM/dd HH:mm:ss form that DateTime.Parse
                ' reads back on the next start.
                regValue = ClsCommonKeyCryptosystem.EncryptString(Now.ToString("yyyy/MM/dd HH:mm:ss"), ENCRYPTION_PASS)
                regKey = Microsoft.Win32.Registry.LocalMachine

                regKey = regKey.OpenSubKey("Software\SyriLor\SalesUp", Microsoft.Win32.RegistryKeyPermissionCheck.ReadWriteSubTree)
                ' Creates the subkey on first run, when the read step found none.
                If IsNothing(regKey) Then
                    regKey = Microsoft.Win32.Registry.LocalMachine
                    regKey = regKey.CreateSubKey("Software\SyriLor\SalesUp")
                End If
                regKey.SetValue("DataAccessParam", regValue)
                regKey.Close()

                fnret = True
            Catch ex As Exception
                MsgBox("管理者として実行してください。", MsgBoxStyle.OkOnly, "エラー")
                fnret = False
            End Try
        End If

        Return fnret
    End Function

    Private Sub FrmMenu_VisibleChanged(sender As Object, e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible AndAlso Not Me.IsDisposed Then
            ' Runs each time the menu becomes visible, including after every screen closes; a
            ' non-empty message from chkLicenseKey ends the whole application. The IsDisposed test
            ' skips forms that were disposed during Load.
            Dim msg As String = frmLicenseMng.chkLicenseKey()
            If msg.Length > 0 Then
                MsgBox(msg, MsgBoxStyle.OkOnly, "環境設定")
                Application.Exit()
            End If
        End If
    End Sub

    Private Sub btnEstimateView_Click(sender As System.Object, e As System.EventArgs) Handles btnEstimateView.Click
        ' Hiding the menu before the modal screen and showing it afterwards makes VisibleChanged
        ' recheck the license on each return.
        Me.Visible = False
        Dim EstimateView As New FrmEstimateView

        EstimateView.ShowDialog()
        EstimateView.Dispose()
        Me.Visible = True

    End Sub

    Private Sub btnEstimateReg_Click(sender As System.Object, e As System.EventArgs) Handles btnEstimateReg.Click
        Me.Visible = False
        Dim EstimateReg As New FrmEstimateReg

        EstimateReg.ShowDialog()
        EstimateReg.Dispose()
        Me.Visible = True

    End Sub

    Private Sub btnOrderView_Click(sender As System.Object, e As System.EventArgs) Handles btnOrderView.Click
        Dim frm As New FrmOrderView

        Me.Visible = False
        frm.ShowDialog()
        frm.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnOrderReg_Click(sender As System.Object, e As System.EventArgs) Handles btnOrderReg.Click
        ' Every screen opened from the menu is disposed straight after ShowDialog, for the same
        ' reason given for the restore screen in FrmMenu_Load.
        Dim frm As New FrmOrderReg

        Me.Visible = False
        frm.ShowDialog()
        frm.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnSalesView_Click(sender As System.Object, e As System.EventArgs) Handles btnSalesView.Click
        Dim frm As New FrmSalesView

        Me.Visible = False
        frm.ShowDialog()
        frm.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnSalesReg_Click(sender As System.Object, e As System.EventArgs) Handles btnSalesReg.Click
        Dim frm As New FrmSalesReg

        Me.Visible = False
        frm.ShowDialog()
        frm.Dispose()
        Me.Visible = True
    End Sub


    Private Sub btnReceiptView_Click(sender As System.Object, e As System.EventArgs) Handles btnReceiptView.Click
        Dim frm As New FrmReceiptView

        Me.Visible = False
        frm.ShowDialog()
        frm.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnReceiptReg_Click(sender As System.Object, e As System.EventArgs) Handles btnReceiptReg.Click
        Dim frm As New FrmReceiptReg

        Me.Visible = False
        frm.ShowDialog()
        frm.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnMakeDemand_Click(sender As System.Object, e As System.EventArgs) Handles btnMakeDemand.Click
        Dim MakeDemand As New FrmMakeDemand

        Me.Visible = False
        MakeDemand.ShowDialog()
        MakeDemand.Dispose()
        Me.Visible = True

    End Sub

    Private Sub btnDemandView_Click(sender As System.Object, e As System.EventArgs) Handles btnDemandView.Click
        Dim DemandView As New FrmDemandView

        Me.Visible = False
        DemandView.ShowDialog()
        DemandView.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnCustomer_Click(sender As System.Object, e As System.EventArgs) Handles btnCustomer.Click
        Dim Customer As New FrmCustomer

        Me.Visible = False
        Customer.ShowDialog()
        Customer.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnCutomerGrp_Click(sender As System.Object, e As System.EventArgs) Handles btnCutomerGrp.Click
        Dim CustomerGrp As New FrmCustomerGrp

        Me.Visible = False
        CustomerGrp.ShowDialog()
        CustomerGrp.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnProductMst_Click(sender As System.Object, e As System.EventArgs) Handles btnProductMst.Click
        Dim Product As New FrmProduct

        Me.Visible = False
        Product.ShowDialog()
        Product.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnProductCategory_Click(sender As System.Object, e As System.EventArgs) Handles btnProductCategory.Click
        Dim ProductCategory As New FrmProductCategory

        Me.Visible = False
        ProductCategory.ShowDialog()
        ProductCategory.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnStaff_Click(sender As System.Object, e As System.EventArgs) Handles btnStaff.Click
        Dim Staff As New FrmStaff

        Me.Visible = False
        Staff.ShowDialog()
        Staff.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnMaker_Click(sender As System.Object, e As System.EventArgs) Handles btnMaker.Click
        Dim Maker As New FrmMaker

        Me.Visible = False
        Maker.ShowDialog()
        Maker.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnReceiptCategory_Click(sender As System.Object, e As System.EventArgs) Handles btnReceiptCategory.Click
        Dim ReceiptCategory As New FrmReceiptCategory

        Me.Visible = False
        ReceiptCategory.ShowDialog()
        ReceiptCategory.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnBankMst_Click(sender As System.Object, e As System.EventArgs) Handles btnBankMst.Click
        Dim Bank As New FrmBank

        Me.Visible = False
        Bank.ShowDialog()
        Bank.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnSalesHistory_Click(sender As System.Object, e As System.EventArgs) Handles btnSalesHistory.Click
        Dim SalesHistory As New FrmSalesHistory

        Me.Visible = False
        SalesHistory.ShowDialog()
        SalesHistory.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnTotalAcProducts_Click(sender As System.Object, e As System.EventArgs) Handles btnTotalAcProducts.Click
        Dim TotalAcProducts As New FrmTotalAcProducts

        Me.Visible = False
        TotalAcProducts.ShowDialog()
        TotalAcProducts.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnTotalAcCustomer_Click(sender As System.Object, e As System.EventArgs) Handles btnTotalAcCustomer.Click
        Dim TotalAcCustomer As New FrmTotalAcCustomer

        Me.Visible = False
        TotalAcCustomer.ShowDialog()
        TotalAcCustomer.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnTotalAcMonth_Click(sender As System.Object, e As System.EventArgs) Handles btnTotalAcMonth.Click
        Dim TotalAcMonth As New FrmTotalAcMonth

        Me.Visible = False
        TotalAcMonth.ShowDialog()
        TotalAcMonth.Dispose()
        Me.Visible = True
    End Sub
    Private Sub btnReceivableList_Click(sender As System.Object, e As System.EventArgs) Handles btnReceivableList.Click
        Dim ReceivableList As New FrmReceivableList

        Me.Visible = False
        ReceivableList.ShowDialog()
        ReceivableList.Dispose()
        Me.Visible = True
    End Sub
    Private Sub btnCorporationInf_Click(sender As System.Object, e As System.EventArgs) Handles btnCorporationInf.Click
        Me.Visible = False
        Dim Corporation As New FrmCorporationInf

        Corporation.ShowDialog()
        Corporation.Dispose()
        Me.Visible = True

    End Sub

    Private Sub btnEnvironment_Click(sender As System.Object, e As System.EventArgs) Handles btnEnvironment.Click
        Me.Visible = False
        ' This local named Environment hides the imported System.Environment inside this handler
        ' only.
        Dim Environment As New FrmEnvironment

        Environment.ShowDialog()
        Environment.Dispose()
        Me.Visible = True

    End Sub

    Private Sub btnBackup_Click(sender As System.Object, e As System.EventArgs) Handles btnBackup.Click
        Dim Backup As New FrmBackup

        Me.Visible = False
        Backup.ShowDialog()
        Backup.Dispose()
        Me.Visible = True

    End Sub

    Private Sub btnRestore_Click(sender As System.Object, e As System.EventArgs) Handles btnRestore.Click
        ' Choosing Cancel leaves the menu running and does nothing else.
        Dim button As MsgBoxResult = MsgBox("DB復元の為、現在起動しているサレスプを終了します。" & vbCrLf & vbCrLf & _
                                            "よろしいですか？", MsgBoxStyle.OkCancel, "DB復元")
        If button = MsgBoxResult.Ok Then
            Dim prs As New System.Diagnostics.Process()
            ' Relaunches the same executable with the restore argument that FrmMenu_Load checks
            ' for; with UseShellExecute False, the file is started directly rather than through
            ' the shell.
            prs.StartInfo.FileName = Application.ExecutablePath
            prs.StartInfo.Arguments = "restore"
            prs.StartInfo.UseShellExecute = False
            prs.Start()

            ' The menu closes right after starting the new process, without waiting for it.
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' The mutex and the lock on the lock file stay held until this process ends.
        Me.Close()
    End Sub
End Class
