' Installs an Android app package from the application's Plugins folder onto a USB-connected
' device by running adb.exe through the command interpreter. One shared Process object is
' configured once on load and then reused. Each use sets new arguments, starts it, reads all of
' standard output, waits for exit and closes it. The connect button runs "adb devices" to decide
' online or offline, and the install button rechecks the connection before running "adb install
' -r". The connection state decides which of the two panels is enabled.
Imports System.Math
Imports System.IO
Imports System.Windows.Forms

Public Class FrmUpLoadModule
    Inherits System.Windows.Forms.Form

#Region "定数定義"
    Public Enum STATES
        Normal                              '正常終了
        Interruption                        '処理中断
        SeriousError                        '重大なエラー
    End Enum
    Public Enum INSTALL_STATE
        Success = 0                         'アップロード成功
        Failed = 9                          'アップロード失敗
    End Enum
    Public Enum CONNECT
        OFFLINE = 0                         'オフライン
        ONLINE = 1                          'オンライン
    End Enum
#End Region

#Region "メンバー変数定義"
    Dim mCurrentPath As String = String.Empty
    Dim mModulePath As String = String.Empty
    Dim mSelectDevice As TreeNode = Nothing
    Dim mSelectDir As TreeNode = Nothing
    Dim mUploadFilePath As String = String.Empty
    Dim mErrorMessage As String = String.Empty
    Dim mModuleName As String = "digitalkoson.apk"
    Dim mADB_exe As String = "adb.exe"
#End Region

#Region "定数定義"
    Const mITEM_SRC = 0             'パス項目
    Const mITEM_DST = 1             '事業所コード項目
    Const mITEM_RESULT = 2          '結果項目
    Const mITEM_ERROR = 3           'エラー項目
    Const mITEM_MAX = 4             '項目数
#End Region

    ''' <summary>
    ''' Drives ViewControl; it is set by ConnectCheck and reset to OFFLINE after every install
    ''' attempt.
    ''' </summary>
    Dim mDeviceState As CONNECT = CONNECT.OFFLINE

    ''' <summary>
    ''' Shared by ConnectCheck and Install, so their calls must not overlap; each call closes it
    ''' before the next Start.
    ''' </summary>
    Dim prc As New System.Diagnostics.Process

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' フォームロード処理を行います。
    ''' </summary>
    Private Sub FrmUpLoadModule_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Me.TopMost = True

            Cursor.Current = Cursors.WaitCursor

            mModulePath = Application.StartupPath + "\Plugins\" + mModuleName
            ' Ends every running adb process, so later commands start with no earlier adb instance
            ' still running.
            KillCommandProcess("adb")

            ' Commands run through the system shell named by ComSpec, with the adb command passed
            ' via /c in Arguments.
            prc.StartInfo.FileName = Environment.GetEnvironmentVariable("ComSpec")

            '出力を読み取れるようにする
            prc.StartInfo.UseShellExecute = False
            ' Output is read synchronously as text and searched for keywords; no window is shown.
            prc.StartInfo.RedirectStandardOutput = True
            prc.StartInfo.RedirectStandardInput = False
            prc.StartInfo.CreateNoWindow = True

            'サイズを覚えておく
            '固定サイズにする
            Me.MaximumSize = Me.Size
            ' Setting both the maximum and the minimum to the current size stops the user from
            ' resizing the form.
            Me.MinimumSize = Me.Size


            Me.TopMost = False
            Cursor.Current = Cursors.Default

            ViewControl()
        Catch ex As Exception
            Me.TopMost = False
            Cursor.Current = Cursors.Default

        End Try

    End Sub

    Private Sub FrmUpLoadModule_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

    End Sub

    Private Sub btnCheckConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckConnect.Click

        mDeviceState = ConnectCheck()

        Select Case mDeviceState
            Case CONNECT.OFFLINE
                MessageBox.Show(Me, "調査用端末の検出に失敗しました。", "調査端末へ最新アプリをインストール", MessageBoxButtons.OK)
            Case CONNECT.ONLINE
                MessageBox.Show(Me, "検出成功" + vbNewLine + vbNewLine + "インストールを実行できます。", "調査端末へ最新アプリをインストール", MessageBoxButtons.OK)
        End Select

        ViewControl()

    End Sub

    Private Function ConnectCheck() As CONNECT

        ' The default covers output with no device line.
        ConnectCheck = CONNECT.OFFLINE

        '接続を確認する
        prc.StartInfo.Arguments = "/c """"" + Application.StartupPath + "\Plugins\" + mADB_exe + """ devices"""

        '起動
        prc.Start()

        '出力を読み取る
        Dim results As String = prc.StandardOutput.ReadToEnd()

        '終了まで待機
        prc.WaitForExit()

        ' Splitting on vbCr leaves the vbLf at the start of each following line; IndexOf still
        ' finds the keyword.
        Dim aryLines() As String = results.Split(vbCr)

        If aryLines.Length > 1 Then
            ' Index 0 is skipped as the header line. For example, "List of devices attached",
            ' vbCrLf, "ABC\tdevice" gives index 1 containing "device", so the result is ONLINE. A
            ' header followed only by blank lines stays OFFLINE.
            For i As Integer = 1 To aryLines.Length - 1
                If aryLines(i).IndexOf("device") >= 0 Then
                    ConnectCheck = CONNECT.ONLINE
                    Exit For
                End If
            Next
        End If

        ' Releases the process resources so the same object can be started again with new
        ' arguments.
        prc.Close()

    End Function

    Private Sub btnInstall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInstall.Click

        '接続確認
        mDeviceState = ConnectCheck()

        ' The device is checked again before installing, even after a successful check.
        If mDeviceState = CONNECT.OFFLINE Then
            MessageBox.Show(Me, "調査用端末の検出に失敗しました。", "調査端末へ最新アプリをインストール", MessageBoxButtons.OK)
        Else
            Try
                Me.TopMost = True

                Cursor.Current = Cursors.WaitCursor

                ' mModulePath is set in Load; if the file is absent, adb is never run.
                If System.IO.File.Exists(mModulePath) Then
                    Select Case Install()
                        Case INSTALL_STATE.Success
                            MessageBox.Show(Me, "正常終了", "調査端末へ最新アプリをインストール", MessageBoxButtons.OK)
                        Case INSTALL_STATE.Failed
                            MessageBox.Show(Me, "異常終了", "調査端末へ最新アプリをインストール", MessageBoxButtons.OK)
                    End Select
                Else
                    MessageBox.Show(Me, "調査システムに最新モジュールが有りません。", "インストールエラー", MessageBoxButtons.OK)
                End If

                Cursor.Current = Cursors.Default
                Me.TopMost = False

            Catch ex As Exception
                Cursor.Current = Cursors.Default
                Me.TopMost = False
            End Try
        End If

        ' The state goes back to OFFLINE whatever the result, so panel 1 is enabled again and the
        ' user must recheck before another install.
        mDeviceState = CONNECT.OFFLINE
        ViewControl()

    End Sub

    Private Function Install() As INSTALL_STATE

        Install = INSTALL_STATE.Failed

        Dim strInfo As String = String.Empty

        Try

            ' The -r option tells adb to replace an app that is already installed. The whole
            ' command is wrapped in one extra pair of quotes so that the shell's quote stripping
            ' leaves the quoted paths intact.
            prc.StartInfo.Arguments = "/c """"" + Application.StartupPath + "\Plugins\" + mADB_exe + """ install -r """ + mModulePath + """"""

            '起動
            prc.Start()

            '出力を読み取る
            strInfo = prc.StandardOutput.ReadToEnd()

            '終了まで待機
            prc.WaitForExit()

            prc.Close()

            ' Success is decided only by the word "Success" appearing anywhere in the output, not
            ' by the exit code.
            If strInfo.IndexOf("Success") >= 0 Then
                Install = INSTALL_STATE.Success
            Else
                Install = INSTALL_STATE.Failed
            End If

        Catch ex As Exception
            ' Any exception, such as a failed start, is reported as Failed.
            Install = INSTALL_STATE.Failed
        End Try

    End Function

    Private Sub KillCommandProcess(ByVal pProcessName As String)

        Try
            ' An exception while killing one process ends the loop, so later matches stay running.
            Dim prcessCol() As Process = Process.GetProcessesByName(pProcessName)
            For Each prcess In prcessCol
                prcess.Kill()
            Next
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ViewControl()

        ' Exactly one panel is enabled for each state. Panel 1 is enabled while offline and panel
        ' 2 while online.
        Select Case mDeviceState
            Case CONNECT.OFFLINE                                        'オフライン
                Panel1.Enabled = True                                   'パネル１　許可
                Panel2.Enabled = False                                  'パネル２　不許可

            Case CONNECT.ONLINE                                         'オンライン
                Panel1.Enabled = False                                  'パネル１　不許可
                Panel2.Enabled = True                                   'パネル２　許可
        End Select

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub


End Class
