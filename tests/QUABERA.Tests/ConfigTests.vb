Imports System.IO

''' <summary>
''' The settings screen (frmConfig) and the upload screen it opens (FrmUpLoadModule), which runs
''' adb through %ComSpec%: both point at the stand-in stubs/adb/adb.sh.
''' </summary>
Public Class ConfigTests

    ''' <summary>
    ''' Finds a control by name anywhere under the form through MainTests.Find, which fails the test
    ''' unless exactly one control carries that name.
    ''' </summary>
    Private Shared Function Ctl(ByVal pForm As Form, ByVal pName As String) As Control
        Return MainTests.Find(Of Control)(pForm, pName)
    End Function

    ''' <summary>
    ''' Reads whether the named radio button is ticked; the cast throws if the name belongs to a
    ''' control of another type.
    ''' </summary>
    Private Shared Function Check(ByVal pForm As Form, ByVal pName As String) As Boolean
        Return MainTests.Find(Of RadioButton)(pForm, pName).Checked
    End Function

    ''' <summary>
    ''' Show followed by one DoEvents lets the form's Load handler run, so the controls hold the
    ''' stored settings before a test reads or overwrites them.
    ''' </summary>
    Private Shared Function OpenConfig() As QUABERA.frmConfig
        Dim frm As New QUABERA.frmConfig
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    <Fact>
    Public Sub SavedSettingsComeBackInLoadAndInANewScreen()
        Dim folder As String = TestCases.NewDataFolder()
        Dim frm As QUABERA.frmConfig = OpenConfig()
        Ctl(frm, "txtOfficeName").Text = "QUABERA設計事務所"
        Ctl(frm, "txtEngineerName").Text = "検査 太郎"
        MainTests.Find(Of RadioButton)(frm, "rdoInitialTrue").Checked = True
        MainTests.Find(Of RadioButton)(frm, "rdoEngineerType3").Checked = True
        MainTests.Find(Of RadioButton)(frm, "rdoEngineerRegistType2").Checked = True
        Dim grid As DataGridView = MainTests.Find(Of DataGridView)(frm, "dgvDevice")
        ' Clearing first leaves exactly two rows; the blank-named second one must be dropped on
        ' save, as the DeviceList check below expects only 端末A.
        grid.Rows.Clear()
        grid.Rows.Add("端末A")
        grid.Rows.Add("  ")

        ' Answer closes the confirmation box with OK and keeps its text, so the save handler
        ' returns instead of blocking on the modal box.
        Dim texts As List(Of String) = Dialogs.Answer(Sub() Dialogs.Press(frm, "btnSave_Click"))
        frm.Close()

        Assert.Equal({"保存しました。"}, texts)
        ' A new clsConfig reads the stored settings back, so these checks cover what was
        ' persisted; SaveFolder was never typed in, so it must still be the folder the screen
        ' loaded.
        Dim cfg As QUABERA.Config = New QUABERA.clsConfig().Load()
        Assert.Equal(folder, cfg.FolderInfo.SaveFolder)
        Assert.Equal("QUABERA設計事務所", cfg.InitialInfo.OfficeName)
        Assert.True(cfg.InitialInfo.InitialUse)
        Assert.Equal(3, cfg.InitialInfo.EngineerType)
        Assert.Equal(2, cfg.InitialInfo.EngineerRegistType)
        Assert.Equal({"端末A"}, cfg.DeviceList.Select(Function(d) d.Name))

        ' A second screen must show the same values on load, with InitialPanel enabled alongside
        ' the ticked rdoInitialTrue.
        frm = OpenConfig()
        grid = MainTests.Find(Of DataGridView)(frm, "dgvDevice")
        Dim shown = New Object() {Ctl(frm, "txtSaveFolder").Text, Ctl(frm, "txtOfficeName").Text,
                                  Ctl(frm, "txtEngineerName").Text, Check(frm, "rdoInitialTrue"),
                                  Ctl(frm, "InitialPanel").Enabled, Check(frm, "rdoEngineerType3"),
                                  Check(frm, "rdoEngineerRegistType2"), grid.Rows(0).Cells(0).Value}
        frm.Close()
        Assert.Equal(New Object() {folder, "QUABERA設計事務所", "検査 太郎", True, True, True, True, "端末A"}, shown)
    End Sub

    <Fact>
    Public Sub RefusesADataFolderThatDoesNotExist()
        Dim folder As String = TestCases.NewDataFolder()
        Dim frm As QUABERA.frmConfig = OpenConfig()
        ' A path under the fresh folder that was never created: the save must be refused, so
        ' neither it nor the office name may reach the stored settings.
        Ctl(frm, "txtSaveFolder").Text = Path.Combine(folder, "無い")
        Ctl(frm, "txtOfficeName").Text = "保存されない"

        Dim texts As List(Of String) = Dialogs.Answer(Sub() Dialogs.Press(frm, "btnSave_Click"))
        frm.Close()

        Assert.Equal({"データフォルダに設定中のパスは、存在しません。" & vbCrLf & "正しいフォルダを設定してください。"}, texts)
        Dim cfg As QUABERA.Config = New QUABERA.clsConfig().Load()
        Assert.Equal(folder, cfg.FolderInfo.SaveFolder)
        Assert.NotEqual("保存されない", cfg.InitialInfo.OfficeName)
    End Sub

    ''' <summary>
    ''' Opens the upload screen with frmConfig's button on its 調査用端末 tab, presses the given
    ''' handlers of the upload screen, closes it, and returns the message texts shown meanwhile.
    ''' </summary>
    Private Shared Function Upload(ByVal pDevice As String, ParamArray pHandlers() As String) As List(Of String)
        ' ComSpec is resolved from the test binaries two folders up to stubs/adb, so every command
        ' the upload screen starts through it runs that script; ADB_DEVICE_DIR names the folder
        ' the install must copy into, and Nothing removes the variable.
        Environment.SetEnvironmentVariable("ComSpec", Path.GetFullPath(Path.Combine(Application.StartupPath, "..", "..", "stubs", "adb", "adb.sh")))
        Environment.SetEnvironmentVariable("ADB_DEVICE_DIR", pDevice)
        Dim frm As QUABERA.frmConfig = OpenConfig()
        Dim btn As Button = MainTests.Find(Of Button)(frm, "btnUpLoadModule")
        ' PerformClick raises Click only when the button can be selected, which needs its tab page
        ' shown, so that tab is selected first.
        Assert.Equal("調査用端末", btn.Parent.Text)
        MainTests.Find(Of TabControl)(frm, "TabControl1").SelectedTab = CType(btn.Parent, TabPage)
        Dim opened As Form = Nothing
        Dim texts As List(Of String) = Dialogs.Answer(
            Sub() btn.PerformClick(), Nothing,
            Sub(f)
                opened = f
                ' The upload screen is shown modally, so PerformClick does not return until it
                ' closes; BeginInvoke queues the presses on the modal loop, after which Close lets
                ' PerformClick, and then Answer, return.
                f.BeginInvoke(New Action(
                    Sub()
                        For Each h As String In pHandlers
                            Dialogs.Press(f, h)
                        Next
                        f.Close()
                    End Sub))
            End Sub)
        frm.Close()
        ' Clearing ADB_DEVICE_DIR keeps a device folder from carrying into the next test.
        Environment.SetEnvironmentVariable("ADB_DEVICE_DIR", Nothing)
        Assert.IsType(Of QUABERA.FrmUpLoadModule)(opened)
        Return texts
    End Function

    <Fact>
    Public Sub UploadWithoutADeviceReportsDetectionFailed()
        ' With no device folder, both the connection check and the install report the same
        ' detection failure, one message each.
        Dim texts As List(Of String) = Upload(Nothing, "btnCheckConnect_Click", "btnInstall_Click")

        Assert.Equal({"調査用端末の検出に失敗しました。", "調査用端末の検出に失敗しました。"}, texts)
    End Sub

    <Fact>
    Public Sub UploadInstallsTheSurveyAppOnTheAttachedDevice()
        ' A unique temp folder acts as the device; after install it must hold a byte-for-byte copy
        ' of the apk from the plugins folder.
        Dim device As String = Path.Combine(Path.GetTempPath(), "quabera-device-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(device)

        Dim texts As List(Of String) = Upload(device, "btnCheckConnect_Click", "btnInstall_Click")

        Assert.Equal({"検出成功" & vbCrLf & vbCrLf & "インストールを実行できます。", "正常終了"}, texts)
        Assert.Equal(File.ReadAllBytes(Path.Combine(Application.StartupPath, QUABERA.clsConst.PULGINS_DIR, "digitalkoson.apk")),
                     File.ReadAllBytes(Path.Combine(device, "digitalkoson.apk")))
    End Sub

End Class
