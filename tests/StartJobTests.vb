Imports Microsoft.Win32
Imports solnetor

''' <summary>
''' The start (FrmMenu_Load): the first-start date in the registry, the connection read from the
''' settings, the DB version check, and the licence and trial check before the menu.
''' </summary>
<Collection("Registry")>
Public Class StartJobTests
    Implements IClassFixture(Of TestDb), IDisposable

    Private ReadOnly db As TestDb
    ''' <summary>
    ''' The registry value as it was before the test, or Nothing if it was absent. Dispose puts it
    ''' back.
    ''' </summary>
    Private ReadOnly savedValue As Object

    ''' <summary>
    ''' xUnit builds this class once per test and calls Dispose after each test, so the value is
    ''' saved and restored around every test. Clearing LicenseKey sends every start through the
    ''' trial check.
    ''' </summary>
    Public Sub New(ByVal fixture As TestDb)
        db = fixture
        ' CreateSubKey opens the key under HKEY_LOCAL_MACHINE, creating it if it is missing, so it
        ' needs write access there.
        Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(SALES_UP_REGISTRY_SUB_KEY)
            savedValue = key.GetValue(FIRST_INSTALL_DATE_KEY)
        End Using
        solnetor.My.Settings.LicenseKey = ""
    End Sub

    Private Shared Sub setFirstStartDate(ByVal firstStart As Object)
        Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(SALES_UP_REGISTRY_SUB_KEY)
            If firstStart Is Nothing Then
                key.DeleteValue(FIRST_INSTALL_DATE_KEY, False)
            Else
                ' The date is stored as encrypted "yyyy/MM/dd HH:mm:ss" text. Passing False to
                ' DeleteValue means an absent value is not an error.
                key.SetValue(FIRST_INSTALL_DATE_KEY, ClsCommonKeyCryptosystem.EncryptString(CDate(firstStart).ToString("yyyy/MM/dd HH:mm:ss"), ENCRYPTION_PASS))
            End If
        End Using
    End Sub

    ''' <summary>Starts the menu as the program does, answering its dialogs, and gives their captions.</summary>
    Private Shared Function start(ByVal menu As FrmMenu, ByVal answer As DialogResult) As List(Of String)
        ' The dialogs are answered while Show runs the menu's Load, which is where the start
        ' checks happen.
        Return Dialogs.CloseDialogsDuring(Sub()
                                              Try
                                                  menu.Show()
                                              Catch ex As ObjectDisposedException
                                                  ' Load closed and disposed the menu
                                              End Try
                                          End Sub, answer)
    End Function

    ''' <summary>The one-instance guard is held by the process; a test gives it back.</summary>
    Private Shared Sub releaseInstance(ByVal menu As FrmMenu)
        ' objMutex and objLockFile are private fields. Releasing the mutex and disposing the lock
        ' stream lets the next test's FrmMenu take the guard again.
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        CType(GetType(FrmMenu).GetField("objMutex", flags).GetValue(menu), Threading.Mutex).ReleaseMutex()
        CType(GetType(FrmMenu).GetField("objLockFile", flags).GetValue(menu), IO.FileStream).Dispose()
    End Sub

    <Fact>
    Public Sub FirstStartWithNoSettingsWritesTheDateAndReachesTheMenu()
        setFirstStartDate(Nothing)
        solnetor.My.Settings.ConnectionString = ""

        Dim menu As New FrmMenu
        Try
            Dim captions = start(menu, DialogResult.Cancel)
            ' An empty connection first brings up "DB接続エラー". Cancel on the licence screen within
            ' the trial still leaves the menu visible.
            Assert.Equal({"DB接続エラー", "ライセンス情報"}, captions)
            Assert.True(menu.Visible)
            Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(SALES_UP_REGISTRY_SUB_KEY)
                Dim firstStart = ClsCommonKeyCryptosystem.DecryptString(CStr(key.GetValue(FIRST_INSTALL_DATE_KEY)), ENCRYPTION_PASS)
                ' Because the value was deleted first, this date can only be the one the start
                ' wrote, and it is today.
                Assert.Equal(Now.Date, CDate(firstStart).Date)
            End Using
            ' On the first day, the remaining trial days equal TRIAL_DAYS.
            Assert.Equal(TRIAL_DAYS, New FrmLicenseMng().getTrialRemainingDays())
        Finally
            releaseInstance(menu)
            menu.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub StartUsesTheSavedConnectionAndReportsAnotherDbVersion()
        ' A first start one day ago keeps the test inside the trial.
        setFirstStartDate(Now.AddDays(-1))
        db.CreateDatabase("StartCheck").Dispose()
        db.UseForProgram("StartCheck")
        ' A DBVersion of "0.9" differs from the "2.0" the scripts write, which brings up
        ' "バージョンが違います".
        ModProperty.setPropertyValue("DBVersion", "0.9")
        ' Item is used because the application-scoped DBConnectionString has no property setter.
        ' Clearing it shows that the start fills it from ConnectionString.
        solnetor.My.Settings.Item("DBConnectionString") = ""
        solnetor.My.Settings.ConnectionString = ClsCommonKeyCryptosystem.EncryptString(db.ConnectionString("StartCheck"), ENCRYPTION_PASS)

        Dim menu As New FrmMenu
        Try
            Dim captions = start(menu, DialogResult.Cancel)
            Assert.Equal({"バージョンが違います", "ライセンス情報"}, captions)
            Assert.Equal(db.ConnectionString("StartCheck"), solnetor.My.Settings.DBConnectionString)
            Assert.True(menu.Visible)
        Finally
            releaseInstance(menu)
            menu.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CancelAfterTheTrialClosesTheProgram()
        ' TRIAL_DAYS + 1 days ago puts the start past the trial. There, Cancel on the licence
        ' screen closes and disposes the menu, so no Dispose follows in Finally.
        setFirstStartDate(Now.AddDays(-(TRIAL_DAYS + 1)))
        solnetor.My.Settings.ConnectionString = ""

        Dim menu As New FrmMenu
        Try
            Dim captions = start(menu, DialogResult.Cancel)
            Assert.Contains("ライセンス情報", captions)
            Assert.True(menu.IsDisposed)
        Finally
            releaseInstance(menu)
        End Try
    End Sub

    ''' <summary>
    ''' The licence screen of the start, once it has shown a message, can be finalized after its font
    ''' is gone, as Mono's exit finalizes every object in no set order.
    ''' </summary>
    <Fact>
    Public Sub LicenceScreenOfTheStartOutlivesItsFontAtTheExit()
        setFirstStartDate(Now.AddDays(-1))
        solnetor.My.Settings.ConnectionString = ""

        Dim menu As New FrmMenu
        Dim licence As FrmLicenseMng = Nothing
        Try
            ' The predicate returns False for every other dialog, leaving those to the default
            ' answer. For FrmLicenseMng it keeps the form and takes it over.
            Dim captions = JobDialogs.Answer(Sub() menu.Show(),
                                             Function(f)
                                                 If Not TypeOf f Is FrmLicenseMng Then Return False
                                                 licence = CType(f, FrmLicenseMng)
                                                 ' 登録 with no key, then キャンセル
                                                 licence.BeginInvoke(New Action(Sub()
                                                                                    licence.btnReg.PerformClick()
                                                                                    licence.btnCancel.PerformClick()
                                                                                End Sub))
                                                 Return True
                                             End Function)
            Assert.Equal({"DB接続エラー", "ライセンス情報", "ライセンス登録"}, captions)

            ' a font of its own, released as the exit may release the shared default font first
            Dim font As New Drawing.Font(licence.Font, Drawing.FontStyle.Regular)
            licence.Font = font
            font.Dispose()
            ' Component.Finalize is protected, so it is fetched through reflection.
            ' Record.Exception returns Nothing when the call throws nothing.
            Dim finalize = GetType(ComponentModel.Component).GetMethod("Finalize", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Assert.Null(Record.Exception(Sub() finalize.Invoke(licence, Nothing)))
        Finally
            releaseInstance(menu)
            menu.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The registry value saved by the constructor is put back, or deleted if there was none.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(SALES_UP_REGISTRY_SUB_KEY)
            If savedValue Is Nothing Then
                key.DeleteValue(FIRST_INSTALL_DATE_KEY, False)
            Else
                key.SetValue(FIRST_INSTALL_DATE_KEY, savedValue)
            End If
        End Using
    End Sub

End Class
