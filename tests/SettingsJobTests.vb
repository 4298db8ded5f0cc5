Imports solnetor

''' <summary>
''' 会社情報, 環境設定 (with DB管理 and 表項目カスタマイズ) and DBバックアップ/DB復元, each run as the
''' menu opens it, against the SQL Server stand-in.
''' </summary>
Public Class SettingsJobTests
    Implements IClassFixture(Of TestDb)

    ''' <summary>
    ''' The one TestDb instance that xUnit shares across every test in this class. Most tests here
    ''' create a database under a name of their own and point the program at it, so they don't read
    ''' each other's rows.
    ''' </summary>
    Private ReadOnly db As TestDb

    ''' <summary>
    ''' xUnit hands in the class fixture through this constructor. A new test class instance is
    ''' built for each test, but the fixture stays the same one.
    ''' </summary>
    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    ''' <summary>The connection as 環境設定 or DB管理 saves it, which FrmBackup and FrmRestore read.</summary>
    Private Sub saveConnection(ByVal name As String)
        ' The program is pointed at the database before the settings are written, so that both the
        ' live connection and the stored one name the same database.
        db.UseForProgram(name)
        solnetor.My.Settings.DBAuthMode = "SQL"
        ' Only the encrypted form is stored. Readers decrypt it with the same ENCRYPTION_PASS,
        ' which is the round trip that SettingsTests checks.
        solnetor.My.Settings.ConnectionString = ClsCommonKeyCryptosystem.EncryptString(db.ConnectionString(name), ENCRYPTION_PASS)
    End Sub

    <Fact>
    Public Sub CompanyInfoIsSavedReadBackAndUsedByTheEstimateAndSalesScreens()
        ' CreateDatabase returns a disposable object. It is disposed at once, and only the new
        ' database is kept. UseForProgram then makes the program's data access target that
        ' database.
        db.CreateDatabase("CorpCheck").Dispose()
        db.UseForProgram("CorpCheck")

        ' Show runs the form's load. The read-back below depends on that load filling the fields
        ' from the stored values.
        Using f As New FrmCorporationInf
            f.Show()
            f.txtCorporationName.Text = "テスト商会"
            f.txtAddress.Text = "東京都千代田区1-1"
            f.txtTel.Text = "03-1111-2222"
            f.txtFax.Text = "03-1111-3333"
            f.txtTaxRate.Text = "0.08"
            f.cboFraction.SelectedItem = "切り上げ"
            f.txtEstimateNoHeadStr.Text = "MT"
            f.chkType.Checked = False
            ' CloseDialogsDuring runs the click, closes each dialog that appears, and returns
            ' their captions. The single caption "登録" means that one message came up and no check
            ' refused the input.
            Assert.Equal({"登録"}, Dialogs.CloseDialogsDuring(Sub() f.btnReg.PerformClick()))
        End Using

        Using f As New FrmCorporationInf
            f.Show()
            Assert.Equal("テスト商会", f.txtCorporationName.Text)
            Assert.Equal("03-1111-3333", f.txtFax.Text)
            Assert.Equal("切り上げ", f.cboFraction.SelectedItem)
            Assert.Equal("MT", f.txtEstimateNoHeadStr.Text)
            ' chkProductCD was never touched, yet it reads back checked. chkType, set False above,
            ' stays False.
            Assert.True(f.chkProductCD.Checked)
            Assert.False(f.chkType.Checked)
        End Using

        Using est As New FrmEstimateReg
            est.Show()
            ' The rate was entered as "0.08". The estimate screen shows it with three decimals, as
            ' "0.080". The sales screen does the same below.
            Assert.Equal("0.080", est.txtTaxRate.Text)
            ' sEstimateNo is a private instance field, so it is read through reflection with
            ' Instance Or NonPublic. Its prefix is the "MT" saved as the estimate number head
            ' string.
            Dim sEstimateNo = CStr(GetType(FrmEstimateReg).GetField("sEstimateNo", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(est))
            Assert.StartsWith("MT", sEstimateNo)
        End Using
        Using sales As New FrmSalesReg
            sales.Show()
            Assert.Equal("0.080", sales.txtTaxRate.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EnvironmentSavesPrintersMarginsAndTheSqlConnection()
        db.CreateDatabase("EnvCheck").Dispose()
        db.UseForProgram("EnvCheck")

        Using f As New FrmEnvironment
            f.Show()
            ' The failing-connection test below also sets every printer to "PDF" before it
            ' registers.
            For Each cbo In {f.cboEstimatePrinter, f.cboOrderPrinter, f.cboDeliveryPrinter, f.cboDemandPrinter, f.cboOtherPrinter}
                cbo.SelectedItem = "PDF"
            Next
            f.txtEstimateTop.Text = "12"
            f.txtDemandTop.Text = "3"
            ' The demand top margin was first typed as 3, then reset by its default button. So 10
            ' is the value saved, as the assertion on PrtDemandTopMargin confirms.
            f.btnDemandSetDefault.PerformClick()
            Assert.Equal("10", f.txtDemandTop.Text)
            ' 仮表示 of the invoice shows the company details in the preview
            Assert.Equal({"プレビュー"}, Dialogs.CloseDialogsDuring(Sub() f.btnPrtDemand.PerformClick()))
            f.rdbSQL.Checked = True
            f.txtServerName.Text = db.ServerName
            f.txtDbName.Text = "EnvCheck"
            f.txtUserName.Text = TestDb.User
            f.txtPassword.Text = TestDb.Password
            Assert.Equal({"登録"}, Dialogs.CloseDialogsDuring(Sub() f.btnReg.PerformClick()))
        End Using

        ' the next start reads them back from the settings file
        Dim saved As New solnetor.My.MySettings
        Assert.Equal("PDF", saved.EstimatePrinter)
        Assert.Equal("PDF", saved.OtherPrinter)
        Assert.Equal(12, saved.PrtEstimateTopMargin)
        Assert.Equal(10, saved.PrtDemandTopMargin)
        ' PrtOrderBottomMargin is compared as the string "0", not as a number. The untouched
        ' settings file in SettingsTests reads it back as "8".
        Assert.Equal("0", saved.PrtOrderBottomMargin)
        Assert.Equal("SQL", saved.DBAuthMode)
        ' ConnectionString holds only ciphertext. DBConnectionString is the plain string the
        ' running program uses, and SettingsTests shows it is never written to the file.
        Assert.Equal(db.ConnectionString("EnvCheck"), ClsCommonKeyCryptosystem.DecryptString(saved.ConnectionString, ENCRYPTION_PASS))
        Assert.Equal(db.ConnectionString("EnvCheck"), solnetor.My.Settings.DBConnectionString)

        Using f As New FrmEnvironment
            f.Show()
            Assert.Equal("PDF", f.cboDemandPrinter.SelectedItem)
            Assert.Equal("12", f.txtEstimateTop.Text)
            Assert.Equal("EnvCheck", f.txtDbName.Text)
            Assert.Equal(TestDb.Password, f.txtPassword.Text)
            ' The version label shows "2.0", the DBVersion property that the creation scripts
            ' leave in a new database (the DB management test below reads it directly).
            Assert.Equal("DB Ver 2.0", f.lblDBVersion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConnectionThatFailsIsNotSavedWhenTheUserSaysNo()
        ' A valid connection to master is saved first, so there is a known value that the refused
        ' registration must leave unchanged.
        saveConnection("master")
        Dim before As String = solnetor.My.Settings.ConnectionString

        Using f As New FrmEnvironment
            f.Show()
            For Each cbo In {f.cboEstimatePrinter, f.cboOrderPrinter, f.cboDeliveryPrinter, f.cboDemandPrinter, f.cboOtherPrinter}
                cbo.SelectedItem = "PDF"
            Next
            ' Windows authentication against a database that does not exist fails the connection
            ' check.
            f.rdbWindows.Checked = True
            f.txtServerName.Text = db.ServerName
            f.txtDbName.Text = "NoSuchDb"
            ' That check is answered No, so the form stays open (checked next) and nothing is
            ' saved.
            Assert.Equal({"登録チェック"}, Dialogs.CloseDialogsDuring(Sub() f.btnReg.PerformClick(), DialogResult.No))
            Assert.True(f.Visible)
        End Using
        Assert.Equal(before, solnetor.My.Settings.ConnectionString)
    End Sub

    <Fact>
    Public Sub DbManagementListsCreatesAndSavesTheConnection()
        Using env As New FrmEnvironment
            env.Show()
            ' The management screen is given the environment form. Once a database is created, the
            ' environment form's name and auth fields are filled with it, as checked after this
            ' Using block.
            Using f As New FrmDataBaseMng(env)
                f.Show()
                f.rdbSQL.Checked = True
                f.txtServerName.Text = db.ServerName
                f.txtUserName.Text = TestDb.User
                f.txtPassword.Text = TestDb.Password
                ' An empty caption list means that a successful search shows no dialog. The
                ' databases found land in the DATABASES table of DsDataBaseMng.
                Assert.Empty(Dialogs.CloseDialogsDuring(Sub() f.btnSearch.PerformClick()))
                Assert.Contains("master", f.DsDataBaseMng.DATABASES.Cast(Of DsDataBaseMng.DATABASESRow)().Select(Function(r) r.DATABASE_NAME))

                f.txtNewDbName.Text = "MngCheck"
                ' Every question is answered Yes.
                Dim captions = Dialogs.CloseDialogsDuring(Sub() f.btnCreDb.PerformClick(), DialogResult.Yes)
                ' The folder-creation caption is left out of the comparison, so the test passes
                ' whether or not that dialog appears.
                Assert.Equal({"DB領域作成", "DB接続情報保存"}, captions.Where(Function(c) c <> "DB領域用フォルダ作成"))
            End Using
            Assert.Equal("MngCheck", env.txtDbName.Text)
            Assert.True(env.rdbSQL.Checked)
        End Using

        ' The stored connection string decrypts to MngCheck. Creating a database therefore also
        ' saved it as the program's connection.
        Dim saved As New solnetor.My.MySettings
        Assert.Equal(db.ConnectionString("MngCheck"), ClsCommonKeyCryptosystem.DecryptString(saved.ConnectionString, ENCRYPTION_PASS))
        db.UseForProgram("MngCheck")
        ' After the switch, reading the DBVersion property from the new database shows that the
        ' creation scripts wrote "2.0".
        Assert.Equal("2.0", ModProperty.getPropertyValue("DBVersion"))
    End Sub

    <Fact>
    Public Sub DbSearchWithoutServerNameIsRefused()
        ' Nothing is passed as the owner form, since a refused search never reaches the owner.
        Using f As New FrmDataBaseMng(Nothing)
            f.Show()
            ' A lone space counts as no server name. The search is refused with a "DB表示" dialog,
            ' and DATABASES stays empty.
            f.txtServerName.Text = " "
            Assert.Equal({"DB表示"}, Dialogs.CloseDialogsDuring(Sub() f.btnSearch.PerformClick()))
            Assert.Equal(0, f.DsDataBaseMng.DATABASES.Count)
        End Using
    End Sub

    <Fact>
    Public Sub NoBackupFileChosenIsRefused()
        db.CreateDatabase("NoFileCheck").Dispose()
        ' The backup and restore screens take their connection from the saved settings, which is
        ' why saveConnection is used here instead of only UseForProgram.
        saveConnection("NoFileCheck")

        Using f As New FrmBackup
            f.Show()
            f.txtFileName.Text = ""
            Assert.Equal({"DBバックアップ"}, Dialogs.CloseDialogsDuring(Sub() f.btnBackup.PerformClick()))
        End Using
        Using f As New FrmRestore
            f.Show()
            ' The connection test comes first. Its one dialog is "DB接続テスト", and only after it does
            ' the restore check run, refusing the empty file name with "復元元ファイル".
            Assert.Equal({"DB接続テスト"}, Dialogs.CloseDialogsDuring(Sub() f.btnTestConn.PerformClick()))
            f.txtFileName.Text = ""
            Assert.Equal({"復元元ファイル"}, Dialogs.CloseDialogsDuring(Sub() f.btnRestore.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub GridColumnWidthIsSavedAndAppliedToTheGrid()
        db.CreateDatabase("GridCheck").Dispose()
        db.UseForProgram("GridCheck")

        Using owner As New FrmEstimateReg
            ' The customize screen is opened on the estimate form's cost grid under the name "原価".
            ' Its rows are keyed by ColumnObjectName, which equals the grid column's Name, here
            ' "grdCost_Note".
            Using f As New FrmGridColumnCustomize(owner, owner.grdCost, "原価")
                f.Show()
                Dim row = f.DsGridColumnCustomize.Mst_GridColumnCustomize.Cast(Of DsGridColumnCustomize.Mst_GridColumnCustomizeRow)().First(Function(r) r.ColumnObjectName = "grdCost_Note")
                ' Only the dataset row is edited. Registering both saves the width and applies 222
                ' to the owner's live column, as the assertion after this block shows.
                row.Width = 222
                Assert.Equal({"登録", "登録終了"}, Dialogs.CloseDialogsDuring(Sub() f.btnRegist.PerformClick()))
            End Using
            Assert.Equal(222, owner.grdCost.Columns("grdCost_Note").Width)

            ' 既定値 puts the designer's layout back
            Using f As New FrmGridColumnCustomize(owner, owner.grdCost, "原価")
                f.Show()
                Dim row = f.DsGridColumnCustomize.Mst_GridColumnCustomize.Cast(Of DsGridColumnCustomize.Mst_GridColumnCustomizeRow)().First(Function(r) r.ColumnObjectName = "grdCost_Note")
                Assert.Equal(222, row.Width)
                ' The default button resets the row to the designer width of 100 without
                ' registering. The saved 222 is only replaced if 登録 follows.
                f.btnSetDefValue.PerformClick()
                Assert.Equal(100, row.Width)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub RoundingOffTakesALineAboveTwoBillionOnTheSalesScreen()
        db.CreateDatabase("RoundCheck").Dispose()
        db.UseForProgram("RoundCheck")
        ' 会社情報 saves 端数処理 this way
        ModProperty.setPropertyValue("Fraction", "四捨五入")

        Using sales As New FrmSalesReg
            sales.Show()
            ' Three units at 800,000,000 give 2,400,000,000. That is above Int32.MaxValue
            ' (2,147,483,647), so the total only matches if the screen's arithmetic does not
            ' overflow a 32-bit Integer. The text shows thousands separators.
            RegTestData.EnterLine(sales.grdSales, sales.DsSales.Tbl_SalesDetail, "倉庫", "3", "800000000")
            Assert.Equal("2,400,000,000", sales.txtPrice.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SavedPasswordHoldingAnEqualsSignIsReadBackWhole()
        db.CreateDatabase("PassCheck").Dispose()
        db.UseForProgram("PassCheck")
        solnetor.My.Settings.DBAuthMode = "SQL"
        ' The password "pa=ss" contains "=", the character that separates a key from its value in
        ' a connection string. Both screens must still show the whole password.
        solnetor.My.Settings.ConnectionString = ClsCommonKeyCryptosystem.EncryptString(getSQLConnSqlAuthConnStr(db.ServerName, "PassCheck", TestDb.User, "pa=ss"), ENCRYPTION_PASS)

        Using f As New FrmEnvironment
            f.Show()
            Assert.Equal("pa=ss", f.txtPassword.Text)
        End Using
        Using f As New FrmRestore
            f.Show()
            Assert.Equal("pa=ss", f.txtPassword.Text)
        End Using
    End Sub

End Class
