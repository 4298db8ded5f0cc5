Imports solnetor

Public Class SettingsTests

    <Fact>
    Public Sub ConnectionStringSavedEncryptedIsDecryptedByANewSettingsObject()
        Dim plain As String = "Data Source=127.0.0.1,14330;Initial Catalog=SettingsTest;User ID=sa;Password=pw"

        ' Deleting the settings file first means that the text read below holds only what this
        ' Save wrote.
        IO.File.Delete(New PortableSettingsProvider().SettingsFilePath)
        Dim saved As New solnetor.My.MySettings
        saved.ConnectionString = ClsCommonKeyCryptosystem.EncryptString(plain, ENCRYPTION_PASS)
        saved.Save()

        Dim provider As New PortableSettingsProvider
        Dim text As String = IO.File.ReadAllText(provider.SettingsFilePath)
        ' The database name from the plain string must not appear anywhere in the file. This shows
        ' the file holds only the ciphertext.
        Assert.DoesNotContain("SettingsTest", text)

        ' FrmMenu_Load のように新しい設定から復号化する
        Dim reloaded As New solnetor.My.MySettings
        Assert.Equal(plain, ClsCommonKeyCryptosystem.DecryptString(reloaded.ConnectionString, ENCRYPTION_PASS))
        ' 触れていない設定は既定値のまま読み戻される（空文字列で保存されない）
        Assert.Equal("8", reloaded.PrtOrderBottomMargin)
        ' アプリケーションスコープの接続文字列はファイルに書かれない
        Assert.DoesNotContain("DBConnectionString", text)
    End Sub

End Class
