' Shows the company's settings for editing and writes them back through getPropertyValue and
' setPropertyValue. On load, each stored value fills its matching control. When the user
' registers, isReg first checks the required fields, then every value is written back and the form
' closes. Any exception while reading or writing is reported as a DB connection error and the form
' closes.
Imports System.ComponentModel

Public Class FrmCorporationInf

#Region "フォームイベント"

    ''' <summary>
    ''' フォームLoadイベント処理
    ''' </summary>
    Private Sub FrmCorporationInf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MaximizeBox = False

        Try
            txtCorporationName.Text = getPropertyValue("CorporationName")
            txtZipCD.Text = getPropertyValue("CorporationZipCD")
            txtAddress.Text = getPropertyValue("CorporationAddress")
            txtBuilding.Text = getPropertyValue("CorporationBuilding")
            txtTel.Text = getPropertyValue("CorporationTel")
            txtFax.Text = getPropertyValue("CorporationFax")
            txtTaxRate.Text = getPropertyValue("TaxRate")
            ' IndexOf returns -1 when the stored value is not among the combo's items, which
            ' leaves nothing selected; isReg then blocks registering until the user picks one.
            cboFraction.SelectedIndex = cboFraction.Items.IndexOf(getPropertyValue("Fraction"))
            txtEstimateNoHeadStr.Text = getPropertyValue("EstimateNoHeadStr")
            ' Boolean.Parse accepts only "True" or "False" (ignoring case and surrounding spaces);
            ' any other stored text throws and is reported by the catch below as a DB error.
            If Boolean.Parse(getPropertyValue("AutoSetProductInf_ProductCD")) Then
                chkProductCD.Checked = True
            Else
                chkProductCD.Checked = False
            End If
            If Boolean.Parse(getPropertyValue("AutoSetProductInf_Type")) Then
                chkType.Checked = True
            Else
                chkType.Checked = False
            End If

        Catch ex As Exception
            Call MsgBox("DBの接続に失敗しました。" & vbCrLf & vbCrLf & "DB接続情報を正しく設定してください。", MsgBoxStyle.OkOnly, "DB接続エラー")
            Call Me.Close()
        End Try

    End Sub

#End Region

#Region "コントロールイベント"

    ''' <summary>
    ''' 消費税率入力チェック処理
    ''' </summary>
    Private Sub txtTaxRate_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtTaxRate.Validating

        ' An empty box is let through so focus can leave it; isReg rejects the empty value when
        ' registering.
        If Me.txtTaxRate.Text.Length = 0 Then
            Exit Sub
        End If

        If Not isDbl(Me.txtTaxRate.Text) Then
            Call MsgBox("消費税率の値を正しく設定してください。", MsgBoxStyle.OkOnly, "消費税率エラー")
            e.Cancel = True
            Exit Sub
        End If

        ' The rate is a fraction, so 0.08 passes while 8 or 1 is refused and focus stays in the
        ' box.
        If CDbl(Me.txtTaxRate.Text) >= 1 Then
            Call MsgBox("消費税率は1未満の値を設定してください。", MsgBoxStyle.OkOnly, "消費税率エラー")
            e.Cancel = True
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' 登録ボタンクリック処理
    ''' </summary>
    Private Sub btnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg.Click

        If Not isReg() Then
            Exit Sub
        End If

        Try
            setPropertyValue("CorporationName", txtCorporationName.Text)
            setPropertyValue("CorporationName", txtCorporationName.Text)
            setPropertyValue("CorporationZipCD", txtZipCD.Text)
            setPropertyValue("CorporationAddress", txtAddress.Text)
            setPropertyValue("CorporationBuilding", txtBuilding.Text)
            setPropertyValue("CorporationTel", txtTel.Text)
            setPropertyValue("CorporationFax", txtFax.Text)
            setPropertyValue("TaxRate", txtTaxRate.Text)
            ' isReg has already made sure an item is selected, so this stores the item's text.
            setPropertyValue("Fraction", CStr(cboFraction.SelectedItem))
            ' Only this value is trimmed; the other text fields are stored exactly as typed.
            setPropertyValue("EstimateNoHeadStr", txtEstimateNoHeadStr.Text.Trim)
            ' ToString yields "True" or "False", the same form that Boolean.Parse reads back on
            ' load.
            setPropertyValue("AutoSetProductInf_ProductCD", chkProductCD.Checked.ToString)
            setPropertyValue("AutoSetProductInf_Type", chkType.Checked.ToString)

        Catch ex As Exception
            Call MsgBox("DBの接続に失敗しました。" & vbCrLf & vbCrLf & "DB接続情報を正しく設定してください。", MsgBoxStyle.OkOnly, "DB接続エラー")
            Call Me.Close()
            Exit Sub
        End Try

        ' This is reached only when every write above succeeded.
        Call MsgBox("登録完了しました。", MsgBoxStyle.OkOnly, "登録")

        Call Me.Close()

    End Sub

    ''' <summary>
    ''' 入力チェック処理
    ''' </summary>
    Private Function isReg() As Boolean

        isReg = False

        ' Messages are collected rather than returned early, so the user sees every missing item
        ' in one box.
        Dim ErrMsg As String = ""
        If Me.txtTaxRate.Text.Length = 0 Then
            ErrMsg = ErrMsg & "●消費税率を設定してください。" & vbCrLf
        End If

        If IsNothing(cboFraction.SelectedItem) Then
            ErrMsg = ErrMsg & "●端数計算方法を設定してください。" & vbCrLf
        End If

        If ErrMsg.Length > 0 Then
            Call MsgBox(ErrMsg, MsgBoxStyle.OkOnly, "登録チェック")
            Exit Function
        End If

        isReg = True

    End Function

    ''' <summary>
    ''' 閉じるボタンクリック処理
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Call Me.Close()

    End Sub

#End Region

End Class
