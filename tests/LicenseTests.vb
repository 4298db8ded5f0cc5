Imports Microsoft.Win32
Imports solnetor

''' <summary>
''' The Registry collection keeps these tests from running in parallel with each other, because they
''' share one registry value and one setting.
''' </summary>
<Collection("Registry")>
Public Class LicenseTests
    Implements IDisposable

    Private ReadOnly savedValue As Object

    Public Sub New()
        ' xUnit builds a new instance for each test, so the first-install value is saved before
        ' every test and put back in Dispose.
        Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(SALES_UP_REGISTRY_SUB_KEY)
            savedValue = key.GetValue(FIRST_INSTALL_DATE_KEY)
        End Using
        solnetor.My.Settings.LicenseKey = ""
    End Sub

    Private Shared Sub setFirstStartDate(ByVal firstStart As DateTime)
        Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(SALES_UP_REGISTRY_SUB_KEY)
            key.SetValue(FIRST_INSTALL_DATE_KEY, ClsCommonKeyCryptosystem.EncryptString(firstStart.ToString("yyyy/MM/dd HH:mm:ss"), ENCRYPTION_PASS))
        End Using
    End Sub

    <Fact>
    Public Sub TrialInsideItsDaysLetsTheMenuRun()
        ' Ten days back, so TRIAL_DAYS - 10 days should remain.
        setFirstStartDate(Now.AddDays(-10))
        Dim frm As New FrmLicenseMng
        Assert.Equal(Nothing, frm.getLicenseExpirationDate())
        Assert.Equal(TRIAL_DAYS - 10, frm.getTrialRemainingDays())
        Assert.Equal("", frm.chkLicenseKey())
    End Sub

    <Fact>
    Public Sub TrialPastItsEndStopsTheProgram()
        ' One day past TRIAL_DAYS, so the remaining days are negative and chkLicenseKey returns a
        ' non-empty message.
        setFirstStartDate(Now.AddDays(-(TRIAL_DAYS + 1)))
        Dim frm As New FrmLicenseMng
        Assert.True(frm.getTrialRemainingDays() < 0)
        Assert.NotEqual("", frm.chkLicenseKey())
    End Sub

    <Fact>
    Public Sub KeyThatIsNotValidIsRefused()
        setFirstStartDate(Now)
        Using frm As New FrmLicenseMng
            frm.Show()
            frm.txtLicenseKey.Text = ClsCommonKeyCryptosystem.EncryptString("株式会社テスト" & vbTab & "営業部", ENCRYPTION_PASS)
            Dim captions As List(Of String) = Dialogs.CloseDialogsDuring(Sub() frm.btnReg.PerformClick())
            Assert.Equal({"ライセンス登録"}, captions)
            Assert.Equal("", solnetor.My.Settings.LicenseKey)
            Assert.NotEqual(DialogResult.OK, frm.DialogResult)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(SALES_UP_REGISTRY_SUB_KEY)
            If savedValue Is Nothing Then
                ' The value did not exist before the test, so it is removed; False means no error
                ' if it is already gone.
                key.DeleteValue(FIRST_INSTALL_DATE_KEY, False)
            Else
                key.SetValue(FIRST_INSTALL_DATE_KEY, savedValue)
            End If
        End Using
    End Sub

End Class
