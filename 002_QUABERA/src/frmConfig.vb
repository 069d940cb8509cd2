''' <summary>
''' A settings form that copies the stored configuration from clsConfig.Load into its controls when
''' it opens, and on Save builds a new Config from those controls and passes it to clsConfig.Save.
''' The save folder, the use-as-initial-values choice with its office and engineer fields, and a
''' grid of device names go both ways. Radio groups map to integer codes 1–3 and 1–2, and any code
''' outside those ranges falls back to the first button. The two initial-value radio handlers switch
''' InitialPanel on or off. The other buttons browse for the folder and open the module upload form
''' modally.
''' </summary>
Public Class frmConfig
    ''' <summary>
    ''' 端末名称 has the value 0, so it is the index of the grid's first column.
    ''' </summary>
    Public Enum eColDev
        端末名称
    End Enum


    Private Sub frmConfig_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim objClsConfig As New clsConfig
        Dim objConfig As Config

        Try
            ' If the file cannot be read, the form closes before any control is filled. Exit Sub
            ' is needed because Close does not end this handler, and objConfig would still be
            ' Nothing below.
            objConfig = objClsConfig.Load
        Catch ex As Exception
            MsgBox("環境設定ファイルが壊れています。" & vbCrLf & _
                   "[config.xml]を削除し、再度、実行してください。", MsgBoxStyle.SystemModal)
            Me.Close()
            Exit Sub
        End Try

        '■データフォルダ
        Me.txtSaveFolder.Text = objConfig.FolderInfo.SaveFolder


        '■初期値として使用する
        If objConfig.InitialInfo.InitialUse = True Then
            Me.rdoInitialTrue.Checked = True
            Me.InitialPanel.Enabled = True
        Else
            Me.rdoInitialFalse.Checked = True
            Me.InitialPanel.Enabled = False
        End If

        '所属事務所名
        Me.txtOfficeName.Text = objConfig.InitialInfo.OfficeName
        '登録先
        Me.txtOfficeRegistName.Text = objConfig.InitialInfo.OfficeRegistName
        '登録番号
        Me.txtOfficeRegistNo.Text = objConfig.InitialInfo.OfficeRegistNo

        '氏名
        Me.txtEngineerName.Text = objConfig.InitialInfo.EngineerName

        '建築士資格種別
        Select Case objConfig.InitialInfo.EngineerType
            ' A code outside 1–3, such as 0 or 4, selects the first button, so the next save
            ' writes 1.
            Case 1
                Me.rdoEngineerType1.Checked = True
            Case 2
                Me.rdoEngineerType2.Checked = True
            Case 3
                Me.rdoEngineerType3.Checked = True
            Case Else
                Me.rdoEngineerType1.Checked = True
        End Select

        '建築士登録先
        Me.txtEngineerRegistName.Text = objConfig.InitialInfo.EngineerRegistName

        '建築士登録種別
        Select Case objConfig.InitialInfo.EngineerRegistType
            Case 1
                Me.rdoEngineerRegistType1.Checked = True
            Case 2
                Me.rdoEngineerRegistType2.Checked = True
            Case Else
                Me.rdoEngineerRegistType1.Checked = True
        End Select

        '建築士登録番号
        Me.txtEngineerRegistNo.Text = objConfig.InitialInfo.EngineerRegistNo

        '講習受講機関
        Me.txtLectureInstitution.Text = objConfig.InitialInfo.LectureInstitution

        '修了証明書
        Me.txtCertificateNo.Text = objConfig.InitialInfo.CertificateNo


        ' DeviceList may be Nothing or empty, and then the grid stays blank. cou follows the rows
        ' being added, so the name for the third device goes into Rows(2).
        If objConfig.DeviceList IsNot Nothing AndAlso 0 < objConfig.DeviceList.Count Then
            Dim cou As Int32 = 0
            For Each obj As Device In objConfig.DeviceList
                Me.dgvDevice.Rows.Add()
                Me.dgvDevice.Rows(cou).Cells(eColDev.端末名称).Value = obj.Name
                cou += 1
            Next
        End If

        ' These are only local references and are released when the load ends.
        objClsConfig = Nothing
        objConfig = Nothing
    End Sub

    '保存ボタンクリック時
    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        Dim objClsConfig As New clsConfig
        ' Every section is created new, so the saved file holds only what the controls show now.
        ' Nothing from the old file is merged in.
        Dim objConfig As New Config
        objConfig.FolderInfo = New FolderInfo
        objConfig.InitialInfo = New InitialInfo
        objConfig.DeviceList = New List(Of Device)

        Try
            '■データフォルダ
            If System.IO.Directory.Exists(Me.txtSaveFolder.Text.Trim) = False Then
                MsgBox("データフォルダに設定中のパスは、存在しません。" & vbCrLf & _
                       "正しいフォルダを設定してください。", MsgBoxStyle.SystemModal)
                Exit Sub
            End If

            objConfig.FolderInfo.SaveFolder = Me.txtSaveFolder.Text.Trim


            '■初期値として使用する
            Select Case True
                Case Me.rdoInitialFalse.Checked
                    objConfig.InitialInfo.InitialUse = False
                Case Me.rdoInitialTrue.Checked
                    objConfig.InitialInfo.InitialUse = True
                Case Else
                    objConfig.InitialInfo.InitialUse = False
            End Select

            '所属事務所名
            objConfig.InitialInfo.OfficeName = Me.txtOfficeName.Text
            '登録先
            objConfig.InitialInfo.OfficeRegistName = Me.txtOfficeRegistName.Text
            '登録番号
            objConfig.InitialInfo.OfficeRegistNo = Me.txtOfficeRegistNo.Text

            '氏名
            objConfig.InitialInfo.EngineerName = Me.txtEngineerName.Text

            '建築士資格種別
            Select Case True
                Case Me.rdoEngineerType1.Checked
                    objConfig.InitialInfo.EngineerType = 1
                Case Me.rdoEngineerType2.Checked
                    objConfig.InitialInfo.EngineerType = 2
                Case Me.rdoEngineerType3.Checked
                    objConfig.InitialInfo.EngineerType = 3
                Case Else
                    objConfig.InitialInfo.EngineerType = 1
            End Select

            '建築士登録先
            objConfig.InitialInfo.EngineerRegistName = Me.txtEngineerRegistName.Text

            '建築士登録種別
            Select Case True
                Case Me.rdoEngineerRegistType1.Checked
                    objConfig.InitialInfo.EngineerRegistType = 1
                Case Me.rdoEngineerRegistType2.Checked
                    objConfig.InitialInfo.EngineerRegistType = 2
                Case Else
                    objConfig.InitialInfo.EngineerRegistType = 1
            End Select

            '建築士登録番号
            objConfig.InitialInfo.EngineerRegistNo = Me.txtEngineerRegistNo.Text

            '講習受講機関
            objConfig.InitialInfo.LectureInstitution = Me.txtLectureInstitution.Text

            '修了証明書
            objConfig.InitialInfo.CertificateNo = Me.txtCertificateNo.Text


            '■使用している端末
            Me.dgvDevice.AllowUserToAddRows = False
            ' The user-add row was turned off just above, so the blank entry row is not read as a
            ' device. Rows that are empty or only spaces are skipped, so grid values "PC1", "" and
            ' "  " give one device. A name that is kept is stored as entered, without trimming.
            For Each objRow In Me.dgvDevice.Rows
                If objRow.Cells(eColDev.端末名称).Value Is Nothing = True OrElse _
                   objRow.Cells(eColDev.端末名称).Value.ToString.Trim = String.Empty Then
                    Continue For
                End If
                Dim obj As New Device
                obj.Name = objRow.Cells(eColDev.端末名称).Value
                objConfig.DeviceList.Add(obj)
            Next
            Me.dgvDevice.AllowUserToAddRows = True

            ' Save runs only after every field has been copied. Any exception inside this Try,
            ' including one from Save, shows the failure message instead of the success one.
            objClsConfig.Save(objConfig)
            MsgBox("保存しました。", MsgBoxStyle.SystemModal)

        Catch ex As Exception
            MsgBox("保存に失敗しました。" & vbCrLf & _
                    "当システムを再起動してください。", MsgBoxStyle.SystemModal)
            Exit Sub
        End Try
    End Sub

    '閉じるボタンクリック時
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' Dispose is called after Close, so the form cannot be shown again after this.
        Me.Close()
        Me.Dispose()
    End Sub


    '参照ボタンクリック時
    Private Sub btnSelectFolder_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectFolder.Click
        Dim fbd As New FolderBrowserDialog
        fbd.Description = "調査報告書を保管するフォルダを選択してください。"
        'ルートフォルダをマイコンピュータにする
        fbd.RootFolder = Environment.SpecialFolder.MyComputer

        '「新しいフォルダ」ボタンを表示（Windows2000以降）
        fbd.ShowNewFolderButton = True

        'デフォルトの初期フォルダ設定
        If Me.txtSaveFolder.Text.Trim = String.Empty Then
            ' With an empty path box, browsing starts in the folder that holds the running
            ' assembly.
            fbd.SelectedPath = System.IO.Path.GetDirectoryName( _
                           System.Reflection.Assembly.GetExecutingAssembly.Location)
        Else
            If System.IO.Directory.Exists(Me.txtSaveFolder.Text.Trim) Then
                fbd.SelectedPath = Me.txtSaveFolder.Text.Trim
            Else
                ' A stored path that no longer exists also falls back to the assembly's folder, so
                ' the dialog never starts at a missing path.
                fbd.SelectedPath = System.IO.Path.GetDirectoryName( _
                           System.Reflection.Assembly.GetExecutingAssembly.Location)
            End If
        End If

        ' The text box changes only when the user confirms with OK. On Cancel, the previous path
        ' stays.
        If fbd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            '選択されたフォルダを表示
            Me.txtSaveFolder.Text = fbd.SelectedPath
        End If

        fbd.Dispose()
    End Sub

    'モジュールアップロード
    Private Sub btnUpLoadModule_Click(sender As System.Object, e As System.EventArgs) Handles btnUpLoadModule.Click
        Dim objFrm As New FrmUpLoadModule
        ' ShowDialog blocks until the upload form closes, and only then is the form disposed.
        objFrm.ShowDialog()
        objFrm.Dispose()
    End Sub

    ''' <summary>
    ''' The handler runs whenever this button's checked state changes, whether it becomes checked or
    ''' unchecked. It always disables the panel, without looking at the new state.
    ''' </summary>
    Private Sub rdoInitialFalse_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdoInitialFalse.CheckedChanged
        Me.InitialPanel.Enabled = False
    End Sub

    ''' <summary>
    ''' This handler always enables the panel on any change of this button. Together with Load, this
    ''' lets the rdoInitialTrue choice drive whether the initial-value fields can be edited.
    ''' </summary>
    Private Sub rdoInitialTrue_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdoInitialTrue.CheckedChanged
        Me.InitialPanel.Enabled = True
    End Sub
End Class
