Imports Microsoft.Win32

''' <summary>
''' ライセンス管理画面
''' </summary>
''' <remarks>ライセンスキーは各ライセンス情報とハッシュ値をタブ区切りで連結し、ENCRYPTION_PASSで暗号化したもの</remarks>
Public Class FrmLicenseMng

#Region "ライセンス情報"

    ''' <summary>
    ''' ライセンスキーを復号化して各ライセンス情報に分解する（不正なキーの場合はNothing）
    ''' </summary>
    Private Function getLicenseInfo(ByVal sLicenseKey As String) As String()
        Dim sInfo() As String
        Try
            ' Any decryption or format failure is caught and reported as an invalid key (Nothing).
            ' The decrypted text is split on tabs into the license fields.
            sInfo = ClsCommonKeyCryptosystem.DecryptString(sLicenseKey.Trim, ENCRYPTION_PASS).Split(vbTab)
        Catch ex As Exception
            Return Nothing
        End Try

        ' The field count must match LICENSE_INFO_ARRAY exactly, so a missing or extra tab rejects
        ' the key.
        If sInfo.Length <> LICENSE_INFO_ARRAY Then
            Return Nothing
        End If
        ' ハッシュ値以外の情報のハッシュ値と一致すること
        If getSHA256HashCode(String.Join(vbTab, sInfo, 0, LICENSE_INFO_HASH)) <> sInfo(LICENSE_INFO_HASH) Then
            ' The hash covers the first LICENSE_INFO_HASH fields rejoined with tabs. A change to
            ' any of those fields, or to the hash itself, rejects the key.
            Return Nothing
        End If
        ' Both dates must parse here, because callers later use DateTime.Parse on them without a
        ' check.
        If Not IsDate(sInfo(LICENSE_INFO_ISSUE_DATE)) OrElse Not IsDate(sInfo(LICENSE_INFO_EXPIRATION_DATE)) Then
            Return Nothing
        End If
        Return sInfo
    End Function

    ''' <summary>
    ''' 登録済みライセンスの有効期限を取得する（ライセンス未登録の場合はNothing）
    ''' </summary>
    Friend Function getLicenseExpirationDate() As DateTime
        ' Uses the key saved in settings, not the text box.
        Dim sInfo() As String = getLicenseInfo(My.Settings.LicenseKey)
        If IsNothing(sInfo) Then
            ' Returning Nothing from a DateTime function yields DateTime.MinValue. chkLicenseKey
            ' compares against Nothing to detect this "no license" value.
            Return Nothing
        End If
        ' Only the date part is kept, so the comparison in chkLicenseKey counts the whole
        ' expiration day as valid.
        Return DateTime.Parse(sInfo(LICENSE_INFO_EXPIRATION_DATE)).Date
    End Function

    ''' <summary>
    ''' 試用期間の残り日数を取得する（試用期間を過ぎている場合は負の値）
    ''' </summary>
    Friend Function getTrialRemainingDays() As Integer
        ' The first-start date is read from a subkey under HKLM. A missing subkey leaves sDate
        ' empty, which ends the trial.
        Dim regKey As RegistryKey = Registry.LocalMachine.OpenSubKey(SALES_UP_REGISTRY_SUB_KEY)
        Dim sDate As String = ""

        If Not IsNothing(regKey) Then
            ' The key is closed right after this read. The stored value is decrypted with the same
            ' ENCRYPTION_PASS as license keys.
            Dim regValue As String = CStr(regKey.GetValue(FIRST_INSTALL_DATE_KEY))
            regKey.Close()
            If Not IsNothing(regValue) AndAlso regValue.Trim.Length > 0 Then
                Try
                    sDate = ClsCommonKeyCryptosystem.DecryptString(regValue, ENCRYPTION_PASS)
                Catch ex As Exception
                    ' A value that fails to decrypt counts the same as a missing one.
                    sDate = ""
                End Try
            End If
        End If
        ' 初回起動日が取得できない場合は試用期間終了とする
        If Not IsDate(sDate) Then
            Return -1
        End If
        ' The result is TRIAL_DAYS minus whole days since the first start. Example: if TRIAL_DAYS
        ' were 30 and the first start was 10 days ago, it returns 20. On day 30 it returns 0,
        ' which chkLicenseKey still accepts.
        Return TRIAL_DAYS - CInt((Now.Date - DateTime.Parse(sDate).Date).TotalDays)
    End Function

    ''' <summary>
    ''' ライセンスキーをライセンス管理テーブルに登録する（登録済み、またはDB接続できない場合は登録しない）
    ''' </summary>
    Friend Function regLicenseKey() As Boolean
        Dim sInfo() As String = getLicenseInfo(My.Settings.LicenseKey)
        If IsNothing(sInfo) Then
            Return False
        End If

        Dim adapter As New DsLicenseMngTableAdapters.Tbl_LicenseMngTableAdapter
        Dim table As New DsLicenseMng.Tbl_LicenseMngDataTable
        Try
            ' The key is looked up first, so each key is inserted at most once. The insert also
            ' records the host name, Windows user name and current time.
            adapter.FillByLicenseKey(table, My.Settings.LicenseKey)
            If table.Count = 0 Then
                adapter.Insert(My.Settings.LicenseKey, sInfo(LICENSE_INFO_CORPORATION), sInfo(LICENSE_INFO_DEPARTMENT), _
                               sInfo(LICENSE_INFO_ISSUE_NO), DateTime.Parse(sInfo(LICENSE_INFO_ISSUE_DATE)), _
                               DateTime.Parse(sInfo(LICENSE_INFO_EXPIRATION_DATE)), System.Net.Dns.GetHostName(), _
                               Environment.UserName, Now, Nothing)
            End If
        Catch ex As Exception
            ' Any database error, including a failed connection, gives False without any message.
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' ライセンスを確認する（使用できる場合は空文字、使用できない場合はメッセージ）
    ''' </summary>
    Friend Function chkLicenseKey() As String
        ' The checks run in order: an unexpired valid license, then the trial, then a message
        ' saying which of the two has run out.
        Dim licenseDate As DateTime = getLicenseExpirationDate()
        If licenseDate <> Nothing AndAlso Now.Date <= licenseDate Then
            Return ""
        End If
        ' The trial is checked even when an expired license exists, so a running trial still
        ' allows use.
        If 0 <= getTrialRemainingDays() Then
            Return ""
        End If
        ' A valid but expired key gets the expiry message. No key, or an invalid one, gets the
        ' trial-ended message.
        If licenseDate <> Nothing Then
            Return "ライセンスの有効期限が切れています。" & vbCrLf & "ライセンスキーを登録してください。"
        End If
        Return "試用期間が終了しました。" & vbCrLf & "ライセンスキーを登録してください。"
    End Function

#End Region

#Region "フォームイベント"

    ''' <summary>
    ''' フォームLoadイベント処理
    ''' </summary>
    Private Sub FrmLicenseMng_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MaximizeBox = False
        showLicenseInfo(getLicenseInfo(My.Settings.LicenseKey))

        Dim dayOfTrial As Integer = getTrialRemainingDays()
        ' Any negative count, including -1 from an unreadable first-start date, shows the trial as
        ' ended.
        If dayOfTrial < 0 Then
            lblTrialDays.Text = "試用期間は終了しました"
        Else
            lblTrialDays.Text = "試用期間の残り日数：" & dayOfTrial & "日"
        End If
    End Sub

    ''' <summary>
    ''' ライセンス情報を表示する
    ''' </summary>
    Private Sub showLicenseInfo(ByVal sInfo() As String)
        ' Nothing means no valid key, so the fields are blanked and the expiration box shows the
        ' unregistered text.
        If IsNothing(sInfo) Then
            txtCorporationName.Text = ""
            txtDepartment.Text = ""
            txtIssueNo.Text = ""
            txtExpirationDate.Text = "ライセンス未登録"
        Else
            txtCorporationName.Text = sInfo(LICENSE_INFO_CORPORATION)
            txtDepartment.Text = sInfo(LICENSE_INFO_DEPARTMENT)
            txtIssueNo.Text = sInfo(LICENSE_INFO_ISSUE_NO)
            txtExpirationDate.Text = DateTime.Parse(sInfo(LICENSE_INFO_EXPIRATION_DATE)).ToString("yyyy/MM/dd")
        End If
    End Sub

    ''' <summary>
    ''' 登録ボタンクリック
    ''' </summary>
    Private Sub btnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg.Click
        ' The typed key is validated before anything is saved, so an invalid key leaves the
        ' settings unchanged.
        Dim sInfo() As String = getLicenseInfo(txtLicenseKey.Text)
        If IsNothing(sInfo) Then
            MsgBox("ライセンスキーが正しくありません。", MsgBoxStyle.OkOnly, "ライセンス登録")
            Exit Sub
        End If

        ' Stored trimmed, matching the Trim that getLicenseInfo applies before decrypting.
        My.Settings.LicenseKey = txtLicenseKey.Text.Trim
        My.Settings.Save()
        ' The result of regLicenseKey is not checked. The key stays saved in settings even if the
        ' database insert fails.
        regLicenseKey()
        showLicenseInfo(sInfo)
        MsgBox("ライセンスキーを登録しました。", MsgBoxStyle.OkOnly, "ライセンス登録")
        ' Setting DialogResult on a modal form also closes it, so the caller receives OK.
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' キャンセルボタンクリック
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

#End Region

End Class
