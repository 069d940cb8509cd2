Imports System.IO
Imports System.Xml.Serialization

''' <summary>
''' Test data: a data folder with cases in it, as the survey device leaves them
''' (&lt;SaveFolder&gt;\SAVE\&lt;building name&gt;\SAVE.xml and the photos beside it).
''' </summary>
Friend Module TestCases

    ''' <summary>
    ''' Makes a new data folder and points config.xml (in the program's folder) at it.
    ''' </summary>
    Function NewDataFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "quabera-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(folder, QUABERA.clsConst.SAVE_DIR))
        Dim cfg As QUABERA.Config = New QUABERA.clsConfig().Load()
        cfg.FolderInfo.SaveFolder = folder
        Call New QUABERA.clsConfig().Save(cfg)
        Return folder
    End Function

    ''' <summary>
    ''' A case of the given type with a few answers and three photos: type A in 【 ２ 】 床(構造)
    ''' (A02), type B in 【 ２ 】 土台・床組(構造) (B02). Photos 1 and 2 are item 1, photo 3 item 2.
    ''' </summary>
    Function NewCase(ByVal pType As QUABERA.clsConst.InputType, ByVal pName As String) As QUABERA.Inspection
        Dim data As New QUABERA.Inspection
        data.Info.Construction = pType
        data.Info.TatemonoName = pName
        data.Info.Location = "東京都千代田区1-1"
        data.Info.InspectionDate = "2026/12/01"
        Dim photos As New List(Of QUABERA.Photo)
        For i As Integer = 1 To 3
            Dim p As New QUABERA.Photo
            p.FileName = "photo" & i & ".jpg"
            p.DataComment = "黒板" & i
            p.InputComment = "備考" & i
            p.Check = If(i < 3, 1, 2)
            p.CheckState = CStr(i)
            p.Check_1 = "位置" & i
            p.Check_2 = CStr(i * 10)
            photos.Add(p)
        Next
        If pType = QUABERA.clsConst.InputType.A Then
            data.A02.Result = 1
            data.A02.Check1 = 2
            data.A02.Check1_a1 = "居間"
            data.A02.Check1_a2 = "7"
            data.A02.Bikou = "床の備考"
            data.A02.Photos = photos
            data.A03.Result = 2
            data.A01.Result = 3
            data.A01.Check5_a = "基礎の所見"
            data.A13.Result = 1
        Else
            data.B02.Result = 1
            data.B02.Check1 = 2
            data.B02.Check1_a = "北側"
            data.B02.Bikou = "土台の備考"
            data.B02.Photos = photos
            data.B03.Result = 2
            data.B24.Result = 3
            data.B24.Bikou = "腐朽の所見"
        End If
        Return data
    End Function

    ''' <summary>
    ''' Writes pData as &lt;pFolder&gt;\SAVE\&lt;building name&gt;\SAVE.xml with a small JPEG for each
    ''' photo, and returns the case folder.
    ''' </summary>
    Function WriteCase(ByVal pFolder As String, ByVal pData As QUABERA.Inspection) As String
        Dim caseFolder As String = Path.Combine(pFolder, QUABERA.clsConst.SAVE_DIR, pData.Info.TatemonoName.Trim())
        Directory.CreateDirectory(caseFolder)
        Using sw As New StreamWriter(Path.Combine(caseFolder, QUABERA.clsConst.SAVE_FILE))
            Call New XmlSerializer(GetType(QUABERA.Inspection)).Serialize(sw, pData)
        End Using
        For Each p As QUABERA.Photo In pData.A02.Photos.Concat(pData.B02.Photos)
            Using bmp As New Bitmap(64, 48)
                Using g As Graphics = Graphics.FromImage(bmp)
                    g.Clear(Color.SteelBlue)
                End Using
                bmp.Save(Path.Combine(caseFolder, p.FileName), Imaging.ImageFormat.Jpeg)
            End Using
        Next
        Return caseFolder
    End Function

    ''' <summary>
    ''' Reads a case's SAVE.xml back.
    ''' </summary>
    Function ReadCase(ByVal pCaseFolder As String) As QUABERA.Inspection
        Using sr As New StreamReader(Path.Combine(pCaseFolder, QUABERA.clsConst.SAVE_FILE))
            Return CType(New XmlSerializer(GetType(QUABERA.Inspection)).Deserialize(sr), QUABERA.Inspection)
        End Using
    End Function

End Module
