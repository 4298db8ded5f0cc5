Imports System.Data.SqlClient
Imports System.IO
Imports solnetor

''' <summary>
''' The database jobs that every screen stands on: creating a database with the DB management
''' screen's own scripts, and backing up and restoring it.
''' </summary>
Public Class SqlServerStandInTests
    Implements IClassFixture(Of TestDb)

    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    <Fact>
    Public Sub NewDatabaseIsListedAndHasTheScriptsTablesAndSeedRows()
        ' The object CreateDatabase returns exposes DsDataBaseMng. Its DATABASES table already
        ' lists the new database beside master. Using disposes it afterwards.
        Using f = db.CreateDatabase("SeedCheck")
            Dim names As New List(Of String)
            For Each r As DataRow In f.DsDataBaseMng.DATABASES.Rows
                names.Add(CStr(r("DATABASE_NAME")))
            Next
            Assert.Contains("master", names)
            Assert.Contains("SeedCheck", names)
        End Using
        db.UseForProgram("SeedCheck")

        Dim categories As New DsMstReceiptCategory.Mst_ReceiptCategoryDataTable
        Dim adapter As New DsMstReceiptCategoryTableAdapters.Mst_ReceiptCategoryTableAdapter
        ' The seed rows are read with a DelFlg of False. There are seven, and the first is named
        ' 現金.
        adapter.FillByDelFlg(categories, False)
        Assert.Equal(7, categories.Count)
        Assert.Equal("現金", categories(0).ReceiptCategoryName)

        ' Mst_Bank is created too (its script line once had one parenthesis too many)
        Dim banks As New DsMstBank.Mst_BankDataTable
        ' Fill returns the number of rows loaded. A result of 0 shows that the table exists and is
        ' empty, where a missing table would throw.
        Assert.Equal(0, New DsMstBankTableAdapters.Mst_BankTableAdapter().FillByDelFlg(banks, False))
    End Sub

    <Fact>
    Public Sub RestoreBringsBackTheRowAsItWasAtBackup()
        db.CreateDatabase("BackupCheck").Dispose()
        db.UseForProgram("BackupCheck")
        Dim adapter As New DsMstBankTableAdapters.Mst_BankTableAdapter
        ' One bank row exists before the backup is taken. The restore must bring back exactly this
        ' row.
        adapter.Insert("銀行A", "本店", "普通", "1234567", "名義", 1, False, Now, "PC1", Nothing, Nothing, Nothing, Nothing)

        Dim bak = Path.Combine(db.DataDir, "BackupCheck.bak")
        Using f As New FrmBackup
            f.txtDBName.Text = "BackupCheck"
            f.txtFileName.Text = bak
            ' The handler is invoked through reflection because this form is never shown.
            ' PerformClick raises Click only when the button can be selected, and that needs a
            ' visible form.
            Dim captions = Dialogs.CloseDialogsDuring(Sub() GetType(FrmBackup).GetMethod("btnBackup_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, New Object() {f, EventArgs.Empty}))
            Assert.Equal({"DBバックアップ"}, captions)
        End Using
        Assert.True(File.Exists(bak))

        ' the generated UPDATE compares every original value, the datetime included
        Dim banks As New DsMstBank.Mst_BankDataTable
        adapter.FillByDelFlg(banks, False)
        ' The name is changed after the backup, so the "銀行A" read after the restore can only have
        ' come from the backup file.
        banks(0).BankName = "銀行B"
        Assert.Equal(1, adapter.Update(banks))

        ' DB復元: the restore screen reads the saved connection, 接続テスト enables 復元実行
        solnetor.My.Settings.DBAuthMode = "SQL"
        solnetor.My.Settings.ConnectionString = ClsCommonKeyCryptosystem.EncryptString(db.ConnectionString("BackupCheck"), ENCRYPTION_PASS)
        Using f As New FrmRestore
            f.Show()
            ' The restore screen fills its database name from the encrypted connection saved just
            ' above.
            Assert.Equal("BackupCheck", f.txtDbName.Text)
            f.txtFileName.Text = bak
            Assert.Equal({"DB接続テスト"}, Dialogs.CloseDialogsDuring(Sub() f.btnTestConn.PerformClick()))
            Assert.Equal({"DB復元"}, Dialogs.CloseDialogsDuring(Sub() f.btnRestore.PerformClick()))
        End Using

        Dim restored As New DsMstBank.Mst_BankDataTable
        adapter.FillByDelFlg(restored, False)
        ' A single row named 銀行A is back. The update made after the backup has been undone.
        Assert.Equal(1, restored.Count)
        Assert.Equal("銀行A", restored(0).BankName)
    End Sub

End Class
