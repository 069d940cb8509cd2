''' <summary>
''' Writes inspection data into an already loaded multi-sheet template through the given Creator.
''' This class neither opens nor saves the workbook.
''' </summary>
Public Class clsExcelTypeB
    ''' <summary>
    ''' The member names are the template's sheet names and are used through ToString. They must
    ''' match the sheets exactly, including the full-width digits in 第N面.
    ''' </summary>
    Public Enum Report
        重要事項説明用 = 0
        第1面 = 1
        第2面 = 2
        第3面 = 3
        第4面 = 4
        第5面 = 5
        第6面 = 6
        第7面 = 7
        第8面 = 8
        第9面 = 9
        第10面 = 10
        第11面 = 11
        第12面 = 12
        第13面 = 13
        第14面 = 14
        第15面 = 15
        第16面 = 16
        第17面 = 17
        現況写真 = 18
        写真シート表紙 = 19
        写真シート = 20

    End Enum

    Dim iUpperCol As Object = 14  ' 上段の判断・結果決定と入力で共通にする
    Dim iUpperRow As Object = 6
    Dim iLowerCol As Object = 14
    Dim iLowerRow As Object = 34
    Dim iResultAriCol As Object = 18
    Dim iResultNasiCol As Object = 21
    Dim iResultFukaCol As Object = 24
    Dim iResultBuiCol As Object = 32
    Dim iUpperResultRow As Object = 1
    Dim iLowerResultRow As Object = 29
    Dim iUpperBikouCol As Object = 15
    Dim iUpperBikouRow As Object = 25
    Dim iLowerBikouCol As Object = 15
    Dim iLowerBikouRow As Object = 53

    ''' <summary>
    ''' The caller's Creator object is used directly. Sheet selection changes made here remain
    ''' visible to the caller afterwards.
    ''' </summary>
    Friend WithEvents Creator As AdvanceSoftware.ExcelCreator.Creator

    Dim FilePath As String
    ''' <summary>
    ''' The Inspection whose Info and Bxx members every sheet function reads. No function here
    ''' writes back to it, so the same object can be passed to another instance or another Create.
    ''' </summary>
    Dim Data As Inspection

    ''' <summary>
    ''' Private so that an instance cannot be made without a Creator and data.
    ''' </summary>
    Private Sub New()

    End Sub

    ''' <summary>
    ''' Keeps references only and does no work. Nothing is written until Create or a sheet function
    ''' is called.
    ''' </summary>
    Public Sub New(ByRef pCreator As AdvanceSoftware.ExcelCreator.Creator, ByVal pFilePath As String, ByVal pData As Inspection)
        ' pCreator is only read, so ByRef leaves the caller's variable as it was. A Nothing
        ' Creator is not rejected here. It surfaces later, when each sheet function first touches
        ' Me.Creator.
        Me.Creator = pCreator
        Me.FilePath = pFilePath
        ' Data is not checked for Nothing either. Each summary and detail sheet reads Me.Data.Info
        ' or an item such as Me.Data.B05 directly. If one of those is Nothing, that sheet throws
        ' inside its Try and returns False.
        Me.Data = pData
    End Sub

    ''' <summary>
    ''' EXCELへ出力
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Create() As Boolean
        ' Starts True so that the And chain below can only lower it.
        Create = True

        ' And rather than AndAlso, so every sheet is still filled after an earlier one fails. The
        ' result is True only if every step returned True. Each step catches its own exceptions,
        ' except the part of 写真シート that comes before its Try.
        Create = Create And 重要事項説明用()
        ' Each call selects its own sheet by name before writing any cell. Among the sheet
        ' functions before the photo steps, the order of these lines therefore does not change
        ' which cells end up written.
        Create = Create And 第1面()
        ' 第2面 writes the same ** cell names as 重要事項説明用. The names resolve on whichever sheet is
        ' currently selected, so each function has to select its sheet before its first Cell call.
        Create = Create And 第2面()
        Create = Create And 第3面()
        Create = Create And 第4面()
        Create = Create And 第5面()
        ' 第5面 to 第16面 are per-item detail sheets. None of them reads iBUcheck or any value worked
        ' out by another step, so any one of them can run on its own once the Creator holds the
        ' template.
        Create = Create And 第6面()
        Create = Create And 第7面()
        Create = Create And 第8面()
        Create = Create And 第9面()
        Create = Create And 第10面()
        Create = Create And 第11面()
        Create = Create And 第12面()
        Create = Create And 第13面()
        Create = Create And 第14面()
        Create = Create And 第15面()
        Create = Create And 第16面()
        ' The photo pages come last. Copying and deleting sheets shifts sheet indexes, and every
        ' earlier step looks its sheet up by name only. Sheets 第17面 and 現況写真 are not touched by
        ' Create and keep their template contents.
        Create = Create And 写真シート表紙()
        ' Unlike the steps above, this one changes the sheet list. It inserts copies named 写真シート1,
        ' 写真シート2 and so on after the template, and deletes the template when at least one photo
        ' exists.
        Create = Create And 写真シート()

        ' Leaves the sheet at index 0 selected when the book is next shown or saved, whichever
        ' sheet the photo steps ended on.
        Me.Creator.SheetNo = 0 '念のため0シートを開いておく


    End Function

#Region "各項目への出力"
    ''' <summary>
    ''' Fills the important-matters summary sheet. It covers the property details, the three-way
    ''' result boxes of each inspection item, the overall judgment and the inspector and office
    ''' details. It returns False on any exception.
    ''' </summary>
    Public Function 重要事項説明用() As Boolean

        Dim ret As Boolean = False
        ' Reused for both dates. Each TryParse overwrites it, so the creation date cannot carry
        ' over into the inspection date when the second parse fails.
        Dim tWork As DateTime
        ' Starts False and is only ever set to True, by a result of 1. The order in which the
        ' items are read therefore cannot undo it.
        Dim iBUcheck As Boolean = False
        Dim buBikou As String = String.Empty

        Try
            ' The sheet is found by the enum member's name. Renaming a Report member, or the
            ' matching template sheet, breaks this lookup, and the step then returns False through
            ' the Catch. The enum's numeric values are not used in this file.
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.重要事項説明用.ToString)

            ' Written by hand as year年month月day日 without zero padding, so month 3 prints as 3月,
            ' not 03月. A date that does not parse leaves the cell empty instead of failing the
            ' sheet.
            If DateTime.TryParse(Me.Data.Info.CreateDate, tWork) Then
                ' Year, month and day come from the parsed value, so any string TryParse accepts
                ' under the current culture prints in this one form. For example, month 11 and day
                ' 2 print as 11月2日.
                Me.Creator.Cell("**CreateDate").Str = tWork.Year & "年" & tWork.Month & "月" & tWork.Day & "日"
            Else
                ' The cell is written even when the date cannot be used. It therefore always ends
                ' up with this step's value rather than whatever the template holds there.
                Me.Creator.Cell("**CreateDate").Str = ""
            End If

            ' Text values are written without trimming or length checks. 写真シート trims TatemonoName
            ' only when it builds the photo folder path, so the printed name and the folder name
            ' can differ by surrounding spaces.
            Me.Creator.Cell("**TatemonoName").Str = Me.Data.Info.TatemonoName
            Me.Creator.Cell("**Location").Str = Me.Data.Info.Location
            ' LocationType 1 marks the first box and 2 marks the second. Any other value, 0
            ' included, writes □ to both. Every case writes both cells, so no mark from the
            ' template survives.
            Select Case Me.Data.Info.LocationType
                Case 1
                    Me.Creator.Cell("**LocationType1").Str = "■"
                    Me.Creator.Cell("**LocationType2").Str = "□"
                Case 2
                    Me.Creator.Cell("**LocationType1").Str = "□"
                    Me.Creator.Cell("**LocationType2").Str = "■"
                Case Else
                    Me.Creator.Cell("**LocationType1").Str = "□"
                    Me.Creator.Cell("**LocationType2").Str = "□"
            End Select
            Me.Creator.Cell("**MansionName").Str = Me.Data.Info.MansionName
            Me.Creator.Cell("**RoomNo").Str = Me.Data.Info.RoomNo
            ' ConstructionType follows the same single-choice rule over three boxes. For example,
            ' 2 gives □■□ and 5 gives □□□.
            Select Case Me.Data.Info.ConstructionType
                Case 1
                    Me.Creator.Cell("**ConstructionType1").Str = "■"
                    Me.Creator.Cell("**ConstructionType2").Str = "□"
                    Me.Creator.Cell("**ConstructionType3").Str = "□"
                Case 2
                    Me.Creator.Cell("**ConstructionType1").Str = "□"
                    Me.Creator.Cell("**ConstructionType2").Str = "■"
                    Me.Creator.Cell("**ConstructionType3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ConstructionType1").Str = "□"
                    Me.Creator.Cell("**ConstructionType2").Str = "□"
                    Me.Creator.Cell("**ConstructionType3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ConstructionType1").Str = "□"
                    Me.Creator.Cell("**ConstructionType2").Str = "□"
                    Me.Creator.Cell("**ConstructionType3").Str = "□"
            End Select
            ' Floor counts and floor space are written through .Str. They appear as text exactly
            ' as Info holds them, with no unit or number format applied here.
            Me.Creator.Cell("**GroundFloor").Str = Me.Data.Info.GroundFloor
            Me.Creator.Cell("**BasementFloor").Str = Me.Data.Info.BasementFloor
            Me.Creator.Cell("**FloorSpace").Str = Me.Data.Info.FloorSpace
            ' ToLongDateString follows the current culture. This cell therefore reads in 年月日 form
            ' only when the process runs under a Japanese culture, unlike CreateDate above, which
            ' is formatted by hand.
            If DateTime.TryParse(Me.Data.Info.InspectionDate, tWork) Then
                Me.Creator.Cell("**InspectionDate").Str = tWork.ToLongDateString()
            Else
                Me.Creator.Cell("**InspectionDate").Str = String.Empty
            End If

            ' Values 3 and 4 each check two boxes. Box 2 is checked together with box 3 or box 4,
            ' so box 2 is set for any value from 2 to 4. Values outside 1 to 4 leave all four
            ' empty.
            Select Case Me.Data.Info.BuildingType
                Case 1
                    Me.Creator.Cell("**BuildingType1").Str = "■"
                    Me.Creator.Cell("**BuildingType2").Str = "□"
                    Me.Creator.Cell("**BuildingType3").Str = "□"
                    Me.Creator.Cell("**BuildingType4").Str = "□"
                Case 2
                    Me.Creator.Cell("**BuildingType1").Str = "□"
                    Me.Creator.Cell("**BuildingType2").Str = "■"
                    Me.Creator.Cell("**BuildingType3").Str = "□"
                    Me.Creator.Cell("**BuildingType4").Str = "□"
                Case 3
                    Me.Creator.Cell("**BuildingType1").Str = "□"
                    Me.Creator.Cell("**BuildingType2").Str = "■"
                    Me.Creator.Cell("**BuildingType3").Str = "■"
                    Me.Creator.Cell("**BuildingType4").Str = "□"
                ' For example, BuildingType 4 gives □■□■ across BuildingType1 to BuildingType4,
                ' and 3 gives □■■□.
                Case 4
                    Me.Creator.Cell("**BuildingType1").Str = "□"
                    Me.Creator.Cell("**BuildingType2").Str = "■"
                    Me.Creator.Cell("**BuildingType3").Str = "□"
                    Me.Creator.Cell("**BuildingType4").Str = "■"
                Case Else
                    Me.Creator.Cell("**BuildingType1").Str = "□"
                    Me.Creator.Cell("**BuildingType2").Str = "□"
                    Me.Creator.Cell("**BuildingType3").Str = "□"
                    Me.Creator.Cell("**BuildingType4").Str = "□"
            End Select

            'B01
            Select Case Me.Data.B01.Result
                Case 1
                    Me.Creator.Cell("**ResultB01_1").Str = "■"
                    Me.Creator.Cell("**ResultB01_2").Str = "□"
                    Me.Creator.Cell("**ResultB01_3").Str = "□"
                    ' A result of 1 on any item in this list sets iBUcheck, which decides
                    ' Judgment_1 or Judgment_2 below. B20, B22 and B23 are not in the list and
                    ' never affect the judgment.
                    iBUcheck = True
                ' Results 2 and 3 never touch iBUcheck. An item with either value therefore cannot
                ' by itself move the judgment to Judgment_1.
                Case 2
                    Me.Creator.Cell("**ResultB01_1").Str = "□"
                    Me.Creator.Cell("**ResultB01_2").Str = "■"
                    Me.Creator.Cell("**ResultB01_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB01_1").Str = "□"
                    Me.Creator.Cell("**ResultB01_2").Str = "□"
                    Me.Creator.Cell("**ResultB01_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB01_1").Str = "□"
                    Me.Creator.Cell("**ResultB01_2").Str = "□"
                    Me.Creator.Cell("**ResultB01_3").Str = "□"
                    ' Results other than 1, 2 or 3, including 0 and 4, clear all three boxes and
                    ' draw a double line over the item's _DL cell. On the detail sheets, by
                    ' contrast, a result of 4 has a box of its own.
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB01_DL", 76)
            End Select
            'B02
            Select Case Me.Data.B02.Result
                Case 1
                    Me.Creator.Cell("**ResultB02_1").Str = "■"
                    Me.Creator.Cell("**ResultB02_2").Str = "□"
                    Me.Creator.Cell("**ResultB02_3").Str = "□"
                    ' A single item with result 1 is enough. For example, B02 at 1 with every
                    ' other item at 2 or 3 still checks Judgment_1.
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB02_1").Str = "□"
                    Me.Creator.Cell("**ResultB02_2").Str = "■"
                    Me.Creator.Cell("**ResultB02_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB02_1").Str = "□"
                    Me.Creator.Cell("**ResultB02_2").Str = "□"
                    Me.Creator.Cell("**ResultB02_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB02_1").Str = "□"
                    Me.Creator.Cell("**ResultB02_2").Str = "□"
                    Me.Creator.Cell("**ResultB02_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB02_DL", 76)
            End Select
            'B03
            Select Case Me.Data.B03.Result
                Case 1
                    Me.Creator.Cell("**ResultB03_1").Str = "■"
                    Me.Creator.Cell("**ResultB03_2").Str = "□"
                    Me.Creator.Cell("**ResultB03_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB03_1").Str = "□"
                    Me.Creator.Cell("**ResultB03_2").Str = "■"
                    Me.Creator.Cell("**ResultB03_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB03_1").Str = "□"
                    Me.Creator.Cell("**ResultB03_2").Str = "□"
                    Me.Creator.Cell("**ResultB03_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB03_1").Str = "□"
                    Me.Creator.Cell("**ResultB03_2").Str = "□"
                    Me.Creator.Cell("**ResultB03_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB03_DL", 76)
            End Select
            'B04
            Select Case Me.Data.B04.Result
                Case 1
                    Me.Creator.Cell("**ResultB04_1").Str = "■"
                    Me.Creator.Cell("**ResultB04_2").Str = "□"
                    Me.Creator.Cell("**ResultB04_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB04_1").Str = "□"
                    Me.Creator.Cell("**ResultB04_2").Str = "■"
                    Me.Creator.Cell("**ResultB04_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB04_1").Str = "□"
                    Me.Creator.Cell("**ResultB04_2").Str = "□"
                    Me.Creator.Cell("**ResultB04_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB04_1").Str = "□"
                    Me.Creator.Cell("**ResultB04_2").Str = "□"
                    Me.Creator.Cell("**ResultB04_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB04_DL", 76)
            End Select
            'B05
            Select Case Me.Data.B05.Result
                Case 1
                    Me.Creator.Cell("**ResultB05_1").Str = "■"
                    Me.Creator.Cell("**ResultB05_2").Str = "□"
                    Me.Creator.Cell("**ResultB05_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB05_1").Str = "□"
                    Me.Creator.Cell("**ResultB05_2").Str = "■"
                    Me.Creator.Cell("**ResultB05_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB05_1").Str = "□"
                    Me.Creator.Cell("**ResultB05_2").Str = "□"
                    Me.Creator.Cell("**ResultB05_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB05_1").Str = "□"
                    Me.Creator.Cell("**ResultB05_2").Str = "□"
                    Me.Creator.Cell("**ResultB05_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB05_DL", 76)
            End Select
            'B06
            Select Case Me.Data.B06.Result
                Case 1
                    Me.Creator.Cell("**ResultB06_1").Str = "■"
                    Me.Creator.Cell("**ResultB06_2").Str = "□"
                    Me.Creator.Cell("**ResultB06_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB06_1").Str = "□"
                    Me.Creator.Cell("**ResultB06_2").Str = "■"
                    Me.Creator.Cell("**ResultB06_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB06_1").Str = "□"
                    Me.Creator.Cell("**ResultB06_2").Str = "□"
                    Me.Creator.Cell("**ResultB06_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB06_1").Str = "□"
                    Me.Creator.Cell("**ResultB06_2").Str = "□"
                    Me.Creator.Cell("**ResultB06_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB06_DL", 76)
            End Select
            'B07
            Select Case Me.Data.B07.Result
                Case 1
                    Me.Creator.Cell("**ResultB07_1").Str = "■"
                    Me.Creator.Cell("**ResultB07_2").Str = "□"
                    Me.Creator.Cell("**ResultB07_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB07_1").Str = "□"
                    Me.Creator.Cell("**ResultB07_2").Str = "■"
                    Me.Creator.Cell("**ResultB07_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB07_1").Str = "□"
                    Me.Creator.Cell("**ResultB07_2").Str = "□"
                    Me.Creator.Cell("**ResultB07_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB07_1").Str = "□"
                    Me.Creator.Cell("**ResultB07_2").Str = "□"
                    Me.Creator.Cell("**ResultB07_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB07_DL", 76)
            End Select
            'B08
            Select Case Me.Data.B08.Result
                Case 1
                    Me.Creator.Cell("**ResultB08_1").Str = "■"
                    Me.Creator.Cell("**ResultB08_2").Str = "□"
                    Me.Creator.Cell("**ResultB08_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB08_1").Str = "□"
                    Me.Creator.Cell("**ResultB08_2").Str = "■"
                    Me.Creator.Cell("**ResultB08_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB08_1").Str = "□"
                    Me.Creator.Cell("**ResultB08_2").Str = "□"
                    Me.Creator.Cell("**ResultB08_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB08_1").Str = "□"
                    Me.Creator.Cell("**ResultB08_2").Str = "□"
                    Me.Creator.Cell("**ResultB08_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB08_DL", 76)
            End Select
            'B09
            Select Case Me.Data.B09.Result
                Case 1
                    Me.Creator.Cell("**ResultB09_1").Str = "■"
                    Me.Creator.Cell("**ResultB09_2").Str = "□"
                    Me.Creator.Cell("**ResultB09_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB09_1").Str = "□"
                    Me.Creator.Cell("**ResultB09_2").Str = "■"
                    Me.Creator.Cell("**ResultB09_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB09_1").Str = "□"
                    Me.Creator.Cell("**ResultB09_2").Str = "□"
                    Me.Creator.Cell("**ResultB09_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB09_1").Str = "□"
                    Me.Creator.Cell("**ResultB09_2").Str = "□"
                    Me.Creator.Cell("**ResultB09_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB09_DL", 76)
            End Select
            'B10
            Select Case Me.Data.B10.Result
                Case 1
                    Me.Creator.Cell("**ResultB10_1").Str = "■"
                    Me.Creator.Cell("**ResultB10_2").Str = "□"
                    Me.Creator.Cell("**ResultB10_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB10_1").Str = "□"
                    Me.Creator.Cell("**ResultB10_2").Str = "■"
                    Me.Creator.Cell("**ResultB10_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB10_1").Str = "□"
                    Me.Creator.Cell("**ResultB10_2").Str = "□"
                    Me.Creator.Cell("**ResultB10_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB10_1").Str = "□"
                    Me.Creator.Cell("**ResultB10_2").Str = "□"
                    Me.Creator.Cell("**ResultB10_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB10_DL", 76)
            End Select
            'B24
            Select Case Me.Data.B24.Result
                ' B24 is handled between B10 and B11 because the report numbers it as item 11. The
                ' photo labels below follow the same order, with 【１１】 for B24.
                Case 1
                    Me.Creator.Cell("**ResultB24_1").Str = "■"
                    Me.Creator.Cell("**ResultB24_2").Str = "□"
                    Me.Creator.Cell("**ResultB24_3").Str = "□"
                    ' B24 counts toward the judgment exactly like the items from B01 to B19.
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB24_1").Str = "□"
                    Me.Creator.Cell("**ResultB24_2").Str = "■"
                    Me.Creator.Cell("**ResultB24_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB24_1").Str = "□"
                    Me.Creator.Cell("**ResultB24_2").Str = "□"
                    Me.Creator.Cell("**ResultB24_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB24_1").Str = "□"
                    Me.Creator.Cell("**ResultB24_2").Str = "□"
                    Me.Creator.Cell("**ResultB24_3").Str = "□"
                    ' B24 sits in the group of items that pass 76, together with B01 to B12.
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB24_DL", 76)
            End Select
            'B11
            Select Case Me.Data.B11.Result
                Case 1
                    Me.Creator.Cell("**ResultB11_1").Str = "■"
                    Me.Creator.Cell("**ResultB11_2").Str = "□"
                    Me.Creator.Cell("**ResultB11_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB11_1").Str = "□"
                    Me.Creator.Cell("**ResultB11_2").Str = "■"
                    Me.Creator.Cell("**ResultB11_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB11_1").Str = "□"
                    Me.Creator.Cell("**ResultB11_2").Str = "□"
                    Me.Creator.Cell("**ResultB11_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB11_1").Str = "□"
                    Me.Creator.Cell("**ResultB11_2").Str = "□"
                    Me.Creator.Cell("**ResultB11_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB11_DL", 76)
            End Select
            'B12
            Select Case Me.Data.B12.Result
                Case 1
                    Me.Creator.Cell("**ResultB12_1").Str = "■"
                    Me.Creator.Cell("**ResultB12_2").Str = "□"
                    Me.Creator.Cell("**ResultB12_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB12_1").Str = "□"
                    Me.Creator.Cell("**ResultB12_2").Str = "■"
                    Me.Creator.Cell("**ResultB12_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB12_1").Str = "□"
                    Me.Creator.Cell("**ResultB12_2").Str = "□"
                    Me.Creator.Cell("**ResultB12_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB12_1").Str = "□"
                    Me.Creator.Cell("**ResultB12_2").Str = "□"
                    Me.Creator.Cell("**ResultB12_3").Str = "□"
                    ' B12 is the last item that passes 76. The next block, B13, starts the group
                    ' that passes 49.
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB12_DL", 76)
            End Select
            'B13
            Select Case Me.Data.B13.Result
                Case 1
                    Me.Creator.Cell("**ResultB13_1").Str = "■"
                    Me.Creator.Cell("**ResultB13_2").Str = "□"
                    Me.Creator.Cell("**ResultB13_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB13_1").Str = "□"
                    Me.Creator.Cell("**ResultB13_2").Str = "■"
                    Me.Creator.Cell("**ResultB13_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB13_1").Str = "□"
                    Me.Creator.Cell("**ResultB13_2").Str = "□"
                    Me.Creator.Cell("**ResultB13_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB13_1").Str = "□"
                    Me.Creator.Cell("**ResultB13_2").Str = "□"
                    Me.Creator.Cell("**ResultB13_3").Str = "□"
                    ' From B13 to B19 the last argument is 49, while the items above pass 76. The
                    ' double-line call for a new item should follow the group the item belongs to.
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB13_DL", 49)
            End Select
            'B14
            Select Case Me.Data.B14.Result
                Case 1
                    Me.Creator.Cell("**ResultB14_1").Str = "■"
                    Me.Creator.Cell("**ResultB14_2").Str = "□"
                    Me.Creator.Cell("**ResultB14_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB14_1").Str = "□"
                    Me.Creator.Cell("**ResultB14_2").Str = "■"
                    Me.Creator.Cell("**ResultB14_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB14_1").Str = "□"
                    Me.Creator.Cell("**ResultB14_2").Str = "□"
                    Me.Creator.Cell("**ResultB14_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB14_1").Str = "□"
                    Me.Creator.Cell("**ResultB14_2").Str = "□"
                    Me.Creator.Cell("**ResultB14_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB14_DL", 49)
            End Select
            'B15
            Select Case Me.Data.B15.Result
                Case 1
                    Me.Creator.Cell("**ResultB15_1").Str = "■"
                    Me.Creator.Cell("**ResultB15_2").Str = "□"
                    Me.Creator.Cell("**ResultB15_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB15_1").Str = "□"
                    Me.Creator.Cell("**ResultB15_2").Str = "■"
                    Me.Creator.Cell("**ResultB15_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB15_1").Str = "□"
                    Me.Creator.Cell("**ResultB15_2").Str = "□"
                    Me.Creator.Cell("**ResultB15_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB15_1").Str = "□"
                    Me.Creator.Cell("**ResultB15_2").Str = "□"
                    Me.Creator.Cell("**ResultB15_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB15_DL", 49)
            End Select
            'B16
            Select Case Me.Data.B16.Result
                Case 1
                    Me.Creator.Cell("**ResultB16_1").Str = "■"
                    Me.Creator.Cell("**ResultB16_2").Str = "□"
                    Me.Creator.Cell("**ResultB16_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB16_1").Str = "□"
                    Me.Creator.Cell("**ResultB16_2").Str = "■"
                    Me.Creator.Cell("**ResultB16_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB16_1").Str = "□"
                    Me.Creator.Cell("**ResultB16_2").Str = "□"
                    Me.Creator.Cell("**ResultB16_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB16_1").Str = "□"
                    Me.Creator.Cell("**ResultB16_2").Str = "□"
                    Me.Creator.Cell("**ResultB16_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB16_DL", 49)
            End Select
            'B17
            Select Case Me.Data.B17.Result
                Case 1
                    Me.Creator.Cell("**ResultB17_1").Str = "■"
                    Me.Creator.Cell("**ResultB17_2").Str = "□"
                    Me.Creator.Cell("**ResultB17_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB17_1").Str = "□"
                    Me.Creator.Cell("**ResultB17_2").Str = "■"
                    Me.Creator.Cell("**ResultB17_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB17_1").Str = "□"
                    Me.Creator.Cell("**ResultB17_2").Str = "□"
                    Me.Creator.Cell("**ResultB17_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB17_1").Str = "□"
                    Me.Creator.Cell("**ResultB17_2").Str = "□"
                    Me.Creator.Cell("**ResultB17_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB17_DL", 49)
            End Select
            'B18
            Select Case Me.Data.B18.Result
                Case 1
                    Me.Creator.Cell("**ResultB18_1").Str = "■"
                    Me.Creator.Cell("**ResultB18_2").Str = "□"
                    Me.Creator.Cell("**ResultB18_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB18_1").Str = "□"
                    Me.Creator.Cell("**ResultB18_2").Str = "■"
                    Me.Creator.Cell("**ResultB18_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB18_1").Str = "□"
                    Me.Creator.Cell("**ResultB18_2").Str = "□"
                    Me.Creator.Cell("**ResultB18_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB18_1").Str = "□"
                    Me.Creator.Cell("**ResultB18_2").Str = "□"
                    Me.Creator.Cell("**ResultB18_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB18_DL", 49)
            End Select
            'B19
            Select Case Me.Data.B19.Result
                Case 1
                    Me.Creator.Cell("**ResultB19_1").Str = "■"
                    Me.Creator.Cell("**ResultB19_2").Str = "□"
                    Me.Creator.Cell("**ResultB19_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB19_1").Str = "□"
                    Me.Creator.Cell("**ResultB19_2").Str = "■"
                    Me.Creator.Cell("**ResultB19_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB19_1").Str = "□"
                    Me.Creator.Cell("**ResultB19_2").Str = "□"
                    Me.Creator.Cell("**ResultB19_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB19_1").Str = "□"
                    Me.Creator.Cell("**ResultB19_2").Str = "□"
                    Me.Creator.Cell("**ResultB19_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB19_DL", 49)
            End Select

            '判断を該当した残りの別紙
            If iBUcheck = False Then
                ' This must come after every result block above, since iBUcheck is only final once
                ' all items have been read. No result of 1 checks Judgment_2, and at least one
                ' result of 1 checks Judgment_1.
                Me.Creator.Cell("**Judgment_1").Str = "□"
                ' For example, results of 2 and 3 on every item leave iBUcheck False and give □
                ' for Judgment_1 and ■ for Judgment_2. A 0 or 4 on some item adds a double line
                ' there but does not change that outcome.
                Me.Creator.Cell("**Judgment_2").Str = "■"
            ElseIf iBUcheck = True Then
                Me.Creator.Cell("**Judgment_1").Str = "■"
                Me.Creator.Cell("**Judgment_2").Str = "□"
            Else
                Me.Creator.Cell("**Judgment_1").Str = "□"
                Me.Creator.Cell("**Judgment_2").Str = "□"
            End If

            '検査者設定
            Me.Creator.Cell("**EngineerName").Str = Me.Data.Info.EngineerName
            ' Inspector and office details are plain text copies. A Nothing value is passed to the
            ' cell as it is.
            Me.Creator.Cell("**LectureInstitution").Str = Me.Data.Info.LectureInstitution
            Me.Creator.Cell("**CertificateNo").Str = Me.Data.Info.CertificateNo

            ' EngineerType 1 to 3 marks one of three boxes. Any other value clears all three, the
            ' same single-choice rule as ConstructionType.
            Select Case Me.Data.Info.EngineerType
                Case 1
                    Me.Creator.Cell("**EngineerType_1").Str = "■"
                    Me.Creator.Cell("**EngineerType_2").Str = "□"
                    Me.Creator.Cell("**EngineerType_3").Str = "□"
                Case 2
                    Me.Creator.Cell("**EngineerType_1").Str = "□"
                    Me.Creator.Cell("**EngineerType_2").Str = "■"
                    Me.Creator.Cell("**EngineerType_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**EngineerType_1").Str = "□"
                    Me.Creator.Cell("**EngineerType_2").Str = "□"
                    Me.Creator.Cell("**EngineerType_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**EngineerType_1").Str = "□"
                    Me.Creator.Cell("**EngineerType_2").Str = "□"
                    Me.Creator.Cell("**EngineerType_3").Str = "□"
            End Select
            Me.Creator.Cell("**EngineerRegistName").Str = Me.Data.Info.EngineerRegistName
            ' EngineerRegistType chooses between two boxes, and every other value clears both.
            Select Case Me.Data.Info.EngineerRegistType
                Case 1
                    Me.Creator.Cell("**EngineerRegistType_1").Str = "■"
                    Me.Creator.Cell("**EngineerRegistType_2").Str = "□"
                Case 2
                    Me.Creator.Cell("**EngineerRegistType_1").Str = "□"
                    Me.Creator.Cell("**EngineerRegistType_2").Str = "■"
                Case Else
                    Me.Creator.Cell("**EngineerRegistType_1").Str = "□"
                    Me.Creator.Cell("**EngineerRegistType_2").Str = "□"
            End Select
            Me.Creator.Cell("**EngineerRegistNo").Str = Me.Data.Info.EngineerRegistNo
            Me.Creator.Cell("**OfficeName").Str = Me.Data.Info.OfficeName
            Me.Creator.Cell("**OfficeRegistName").Str = Me.Data.Info.OfficeRegistName
            Me.Creator.Cell("**OfficeRegistNo").Str = Me.Data.Info.OfficeRegistNo

            ' Reached only when every write on this sheet succeeded.
            ret = True
        Catch ex As Exception
            ' Any exception abandons the rest of this sheet. Cells written before it keep their
            ' values, and the only trace is the False return.
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Fills the cover page with dates, times, weather, building name and the people present. The
    ''' two dates use the long date form of the current culture.
    ''' </summary>
    Public Function 第1面() As Boolean

        Dim ret As Boolean = False
        Dim tWork As DateTime

        Try
            ' The cover sheet reads only Info, so it does not depend on any Bxx item being
            ' present.
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第1面.ToString)

            ' DateTime.TryParse returns False for Nothing, empty or unrecognised text. Those cases
            ' write an empty cell instead of throwing.
            If DateTime.TryParse(Me.Data.Info.CreateDate, tWork) Then
                ' Here CreateDate also uses the long date form, while the two summary sheets build
                ' it by hand. Under a Japanese culture both read in 年月日 form. Under another
                ' culture the cover and the summaries show the date differently.
                Me.Creator.Cell("**CreateDate").Str = tWork.ToLongDateString()
            Else
                Me.Creator.Cell("**CreateDate").Str = String.Empty
            End If

            If DateTime.TryParse(Me.Data.Info.InspectionDate, tWork) Then
                Me.Creator.Cell("**InspectionDate").Str = tWork.ToLongDateString()
            Else
                Me.Creator.Cell("**InspectionDate").Str = String.Empty
            End If

            ' EXCEL上に出力
            Me.Creator.Cell("**HourFrom").Str = Me.Data.Info.HourFrom
            ' Start hour and minute go to separate cells. They are copied as stored, with no
            ' parsing, padding or range check in this function.
            Me.Creator.Cell("**MinuteFrom").Str = Me.Data.Info.MinuteFrom

            Me.Creator.Cell("**HourTo").Str = Me.Data.Info.HourTo
            Me.Creator.Cell("**MinuteTo").Str = Me.Data.Info.MinuteTo
            Me.Creator.Cell("**Weather").Str = Me.Data.Info.Weather

            Me.Creator.Cell("**TatemonoName").Str = Me.Data.Info.TatemonoName

            ' Client and attendee go to the same cell names that 写真シート表紙 also fills on its own
            ' sheet, so the two covers carry the same values.
            Me.Creator.Cell("**TyousaIrainushi").Str = Me.Data.Info.TyousaIrainushi
            Me.Creator.Cell("**TyousaTachiaisya").Str = Me.Data.Info.TyousaTachiaisya

            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Fills the same summary layout as 重要事項説明用 on sheet 第2面. This sheet additionally carries the
    ''' B10 extra boxes, the B20 result and the list of seismic documents. Edits to the shared
    ''' blocks usually have to be made in both functions.
    ''' </summary>
    Public Function 第2面() As Boolean

        Dim ret As Boolean = False
        Dim tWork As DateTime
        ' This is a local of 第2面 alone. The judgment on this sheet is computed again from the data
        ' rather than taken from 重要事項説明用.
        Dim iBUcheck As Boolean = False
        ' Holds the joined document names for DocumentName. It is reset to String.Empty again
        ' right before the list is built.
        Dim buDocName As String = String.Empty

        Try
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第2面.ToString)

            If DateTime.TryParse(Me.Data.Info.CreateDate, tWork) Then
                ' Formatted by hand exactly as on 重要事項説明用, so both summary sheets print the
                ' creation date the same way.
                Me.Creator.Cell("**CreateDate").Str = tWork.Year & "年" & tWork.Month & "月" & tWork.Day & "日"
            Else
                Me.Creator.Cell("**CreateDate").Str = ""
            End If

            Me.Creator.Cell("**TatemonoName").Str = Me.Data.Info.TatemonoName
            Me.Creator.Cell("**Location").Str = Me.Data.Info.Location
            Select Case Me.Data.Info.LocationType
                Case 1
                    ' The order of the two writes does not matter. Each case sets both cells.
                    Me.Creator.Cell("**LocationType2").Str = "□"
                    Me.Creator.Cell("**LocationType1").Str = "■"
                Case 2
                    Me.Creator.Cell("**LocationType1").Str = "□"
                    Me.Creator.Cell("**LocationType2").Str = "■"
                Case Else
                    Me.Creator.Cell("**LocationType1").Str = "□"
                    Me.Creator.Cell("**LocationType2").Str = "□"
            End Select
            Me.Creator.Cell("**MansionName").Str = Me.Data.Info.MansionName
            Me.Creator.Cell("**RoomNo").Str = Me.Data.Info.RoomNo
            Select Case Me.Data.Info.ConstructionType
                Case 1
                    Me.Creator.Cell("**ConstructionType1").Str = "■"
                    Me.Creator.Cell("**ConstructionType2").Str = "□"
                    Me.Creator.Cell("**ConstructionType3").Str = "□"
                Case 2
                    Me.Creator.Cell("**ConstructionType1").Str = "□"
                    Me.Creator.Cell("**ConstructionType2").Str = "■"
                    Me.Creator.Cell("**ConstructionType3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ConstructionType1").Str = "□"
                    Me.Creator.Cell("**ConstructionType2").Str = "□"
                    Me.Creator.Cell("**ConstructionType3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ConstructionType1").Str = "□"
                    Me.Creator.Cell("**ConstructionType2").Str = "□"
                    Me.Creator.Cell("**ConstructionType3").Str = "□"
            End Select
            Me.Creator.Cell("**GroundFloor").Str = Me.Data.Info.GroundFloor
            Me.Creator.Cell("**BasementFloor").Str = Me.Data.Info.BasementFloor
            Me.Creator.Cell("**FloorSpace").Str = Me.Data.Info.FloorSpace
            If DateTime.TryParse(Me.Data.Info.InspectionDate, tWork) Then
                Me.Creator.Cell("**InspectionDate").Str = tWork.ToLongDateString()
            Else
                Me.Creator.Cell("**InspectionDate").Str = String.Empty
            End If

            Select Case Me.Data.Info.BuildingType
                Case 1
                    Me.Creator.Cell("**BuildingType1").Str = "■"
                    Me.Creator.Cell("**BuildingType2").Str = "□"
                    Me.Creator.Cell("**BuildingType3").Str = "□"
                    Me.Creator.Cell("**BuildingType4").Str = "□"
                Case 2
                    Me.Creator.Cell("**BuildingType1").Str = "□"
                    Me.Creator.Cell("**BuildingType2").Str = "■"
                    Me.Creator.Cell("**BuildingType3").Str = "□"
                    Me.Creator.Cell("**BuildingType4").Str = "□"
                Case 3
                    Me.Creator.Cell("**BuildingType1").Str = "□"
                    Me.Creator.Cell("**BuildingType2").Str = "■"
                    Me.Creator.Cell("**BuildingType3").Str = "■"
                    Me.Creator.Cell("**BuildingType4").Str = "□"
                Case 4
                    Me.Creator.Cell("**BuildingType1").Str = "□"
                    Me.Creator.Cell("**BuildingType2").Str = "■"
                    Me.Creator.Cell("**BuildingType3").Str = "□"
                    Me.Creator.Cell("**BuildingType4").Str = "■"
                Case Else
                    Me.Creator.Cell("**BuildingType1").Str = "□"
                    Me.Creator.Cell("**BuildingType2").Str = "□"
                    Me.Creator.Cell("**BuildingType3").Str = "□"
                    Me.Creator.Cell("**BuildingType4").Str = "□"
            End Select

            'B01
            Select Case Me.Data.B01.Result
                ' Cell names, the position of B24 after B10, and the 76 and 49 arguments all match
                ' 重要事項説明用 item for item.
                Case 1
                    Me.Creator.Cell("**ResultB01_1").Str = "■"
                    Me.Creator.Cell("**ResultB01_2").Str = "□"
                    Me.Creator.Cell("**ResultB01_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB01_1").Str = "□"
                    Me.Creator.Cell("**ResultB01_2").Str = "■"
                    Me.Creator.Cell("**ResultB01_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB01_1").Str = "□"
                    Me.Creator.Cell("**ResultB01_2").Str = "□"
                    Me.Creator.Cell("**ResultB01_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB01_1").Str = "□"
                    Me.Creator.Cell("**ResultB01_2").Str = "□"
                    Me.Creator.Cell("**ResultB01_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB01_DL", 76)
            End Select
            'B02
            Select Case Me.Data.B02.Result
                Case 1
                    Me.Creator.Cell("**ResultB02_1").Str = "■"
                    Me.Creator.Cell("**ResultB02_2").Str = "□"
                    Me.Creator.Cell("**ResultB02_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB02_1").Str = "□"
                    Me.Creator.Cell("**ResultB02_2").Str = "■"
                    Me.Creator.Cell("**ResultB02_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB02_1").Str = "□"
                    Me.Creator.Cell("**ResultB02_2").Str = "□"
                    Me.Creator.Cell("**ResultB02_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB02_1").Str = "□"
                    Me.Creator.Cell("**ResultB02_2").Str = "□"
                    Me.Creator.Cell("**ResultB02_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB02_DL", 76)
            End Select
            'B03
            Select Case Me.Data.B03.Result
                Case 1
                    Me.Creator.Cell("**ResultB03_1").Str = "■"
                    Me.Creator.Cell("**ResultB03_2").Str = "□"
                    Me.Creator.Cell("**ResultB03_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB03_1").Str = "□"
                    Me.Creator.Cell("**ResultB03_2").Str = "■"
                    Me.Creator.Cell("**ResultB03_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB03_1").Str = "□"
                    Me.Creator.Cell("**ResultB03_2").Str = "□"
                    Me.Creator.Cell("**ResultB03_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB03_1").Str = "□"
                    Me.Creator.Cell("**ResultB03_2").Str = "□"
                    Me.Creator.Cell("**ResultB03_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB03_DL", 76)
            End Select
            'B04
            Select Case Me.Data.B04.Result
                Case 1
                    Me.Creator.Cell("**ResultB04_1").Str = "■"
                    Me.Creator.Cell("**ResultB04_2").Str = "□"
                    Me.Creator.Cell("**ResultB04_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB04_1").Str = "□"
                    Me.Creator.Cell("**ResultB04_2").Str = "■"
                    Me.Creator.Cell("**ResultB04_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB04_1").Str = "□"
                    Me.Creator.Cell("**ResultB04_2").Str = "□"
                    Me.Creator.Cell("**ResultB04_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB04_1").Str = "□"
                    Me.Creator.Cell("**ResultB04_2").Str = "□"
                    Me.Creator.Cell("**ResultB04_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB04_DL", 76)
            End Select
            'B05
            Select Case Me.Data.B05.Result
                Case 1
                    Me.Creator.Cell("**ResultB05_1").Str = "■"
                    Me.Creator.Cell("**ResultB05_2").Str = "□"
                    Me.Creator.Cell("**ResultB05_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB05_1").Str = "□"
                    Me.Creator.Cell("**ResultB05_2").Str = "■"
                    Me.Creator.Cell("**ResultB05_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB05_1").Str = "□"
                    Me.Creator.Cell("**ResultB05_2").Str = "□"
                    Me.Creator.Cell("**ResultB05_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB05_1").Str = "□"
                    Me.Creator.Cell("**ResultB05_2").Str = "□"
                    Me.Creator.Cell("**ResultB05_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB05_DL", 76)
            End Select
            'B06
            Select Case Me.Data.B06.Result
                Case 1
                    Me.Creator.Cell("**ResultB06_1").Str = "■"
                    Me.Creator.Cell("**ResultB06_2").Str = "□"
                    Me.Creator.Cell("**ResultB06_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB06_1").Str = "□"
                    Me.Creator.Cell("**ResultB06_2").Str = "■"
                    Me.Creator.Cell("**ResultB06_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB06_1").Str = "□"
                    Me.Creator.Cell("**ResultB06_2").Str = "□"
                    Me.Creator.Cell("**ResultB06_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB06_1").Str = "□"
                    Me.Creator.Cell("**ResultB06_2").Str = "□"
                    Me.Creator.Cell("**ResultB06_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB06_DL", 76)
            End Select
            'B07
            Select Case Me.Data.B07.Result
                Case 1
                    Me.Creator.Cell("**ResultB07_1").Str = "■"
                    Me.Creator.Cell("**ResultB07_2").Str = "□"
                    Me.Creator.Cell("**ResultB07_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB07_1").Str = "□"
                    Me.Creator.Cell("**ResultB07_2").Str = "■"
                    Me.Creator.Cell("**ResultB07_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB07_1").Str = "□"
                    Me.Creator.Cell("**ResultB07_2").Str = "□"
                    Me.Creator.Cell("**ResultB07_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB07_1").Str = "□"
                    Me.Creator.Cell("**ResultB07_2").Str = "□"
                    Me.Creator.Cell("**ResultB07_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB07_DL", 76)
            End Select
            'B08
            Select Case Me.Data.B08.Result
                Case 1
                    Me.Creator.Cell("**ResultB08_1").Str = "■"
                    Me.Creator.Cell("**ResultB08_2").Str = "□"
                    Me.Creator.Cell("**ResultB08_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB08_1").Str = "□"
                    Me.Creator.Cell("**ResultB08_2").Str = "■"
                    Me.Creator.Cell("**ResultB08_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB08_1").Str = "□"
                    Me.Creator.Cell("**ResultB08_2").Str = "□"
                    Me.Creator.Cell("**ResultB08_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB08_1").Str = "□"
                    Me.Creator.Cell("**ResultB08_2").Str = "□"
                    Me.Creator.Cell("**ResultB08_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB08_DL", 76)
            End Select
            'B09
            Select Case Me.Data.B09.Result
                Case 1
                    Me.Creator.Cell("**ResultB09_1").Str = "■"
                    Me.Creator.Cell("**ResultB09_2").Str = "□"
                    Me.Creator.Cell("**ResultB09_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB09_1").Str = "□"
                    Me.Creator.Cell("**ResultB09_2").Str = "■"
                    Me.Creator.Cell("**ResultB09_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB09_1").Str = "□"
                    Me.Creator.Cell("**ResultB09_2").Str = "□"
                    Me.Creator.Cell("**ResultB09_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB09_1").Str = "□"
                    Me.Creator.Cell("**ResultB09_2").Str = "□"
                    Me.Creator.Cell("**ResultB09_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB09_DL", 76)
            End Select
            'B10
            Select Case Me.Data.B10.Result
                Case 1
                    Me.Creator.Cell("**ResultB10_1").Str = "■"
                    Me.Creator.Cell("**ResultB10_2").Str = "□"
                    Me.Creator.Cell("**ResultB10_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB10_1").Str = "□"
                    Me.Creator.Cell("**ResultB10_2").Str = "■"
                    Me.Creator.Cell("**ResultB10_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB10_1").Str = "□"
                    Me.Creator.Cell("**ResultB10_2").Str = "□"
                    Me.Creator.Cell("**ResultB10_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB10_1").Str = "□"
                    Me.Creator.Cell("**ResultB10_2").Str = "□"
                    Me.Creator.Cell("**ResultB10_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB10_DL", 76)
            End Select
            'B24
            Select Case Me.Data.B24.Result
                Case 1
                    Me.Creator.Cell("**ResultB24_1").Str = "■"
                    Me.Creator.Cell("**ResultB24_2").Str = "□"
                    Me.Creator.Cell("**ResultB24_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB24_1").Str = "□"
                    Me.Creator.Cell("**ResultB24_2").Str = "■"
                    Me.Creator.Cell("**ResultB24_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB24_1").Str = "□"
                    Me.Creator.Cell("**ResultB24_2").Str = "□"
                    Me.Creator.Cell("**ResultB24_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB24_1").Str = "□"
                    Me.Creator.Cell("**ResultB24_2").Str = "□"
                    Me.Creator.Cell("**ResultB24_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB24_DL", 76)
            End Select
            ' Only on this sheet, a B10 result of 3 also checks the two extra boxes
            ' ResultB10_Check2_3 and ResultB10_Check3_3 together. Any other result clears both.
            Select Case Me.Data.B10.Result
                ' For example, B10.Result 3 writes ■ to ResultB10_3 above and to both extra boxes
                ' here. A result of 1 or 2 writes □ to both extra boxes.
                Case 3
                    Me.Creator.Cell("**ResultB10_Check2_3").Str = "■"
                    Me.Creator.Cell("**ResultB10_Check3_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB10_Check2_3").Str = "□"
                    Me.Creator.Cell("**ResultB10_Check3_3").Str = "□"
            End Select
            'B11
            Select Case Me.Data.B11.Result
                Case 1
                    Me.Creator.Cell("**ResultB11_1").Str = "■"
                    Me.Creator.Cell("**ResultB11_2").Str = "□"
                    Me.Creator.Cell("**ResultB11_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB11_1").Str = "□"
                    Me.Creator.Cell("**ResultB11_2").Str = "■"
                    Me.Creator.Cell("**ResultB11_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB11_1").Str = "□"
                    Me.Creator.Cell("**ResultB11_2").Str = "□"
                    Me.Creator.Cell("**ResultB11_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB11_1").Str = "□"
                    Me.Creator.Cell("**ResultB11_2").Str = "□"
                    Me.Creator.Cell("**ResultB11_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB11_DL", 76)
            End Select
            'B12
            Select Case Me.Data.B12.Result
                Case 1
                    Me.Creator.Cell("**ResultB12_1").Str = "■"
                    Me.Creator.Cell("**ResultB12_2").Str = "□"
                    Me.Creator.Cell("**ResultB12_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB12_1").Str = "□"
                    Me.Creator.Cell("**ResultB12_2").Str = "■"
                    Me.Creator.Cell("**ResultB12_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB12_1").Str = "□"
                    Me.Creator.Cell("**ResultB12_2").Str = "□"
                    Me.Creator.Cell("**ResultB12_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB12_1").Str = "□"
                    Me.Creator.Cell("**ResultB12_2").Str = "□"
                    Me.Creator.Cell("**ResultB12_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB12_DL", 76)
            End Select
            'B13
            Select Case Me.Data.B13.Result
                Case 1
                    Me.Creator.Cell("**ResultB13_1").Str = "■"
                    Me.Creator.Cell("**ResultB13_2").Str = "□"
                    Me.Creator.Cell("**ResultB13_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB13_1").Str = "□"
                    Me.Creator.Cell("**ResultB13_2").Str = "■"
                    Me.Creator.Cell("**ResultB13_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB13_1").Str = "□"
                    Me.Creator.Cell("**ResultB13_2").Str = "□"
                    Me.Creator.Cell("**ResultB13_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB13_1").Str = "□"
                    Me.Creator.Cell("**ResultB13_2").Str = "□"
                    Me.Creator.Cell("**ResultB13_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB13_DL", 49)
            End Select
            'B14
            Select Case Me.Data.B14.Result
                Case 1
                    Me.Creator.Cell("**ResultB14_1").Str = "■"
                    Me.Creator.Cell("**ResultB14_2").Str = "□"
                    Me.Creator.Cell("**ResultB14_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB14_1").Str = "□"
                    Me.Creator.Cell("**ResultB14_2").Str = "■"
                    Me.Creator.Cell("**ResultB14_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB14_1").Str = "□"
                    Me.Creator.Cell("**ResultB14_2").Str = "□"
                    Me.Creator.Cell("**ResultB14_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB14_1").Str = "□"
                    Me.Creator.Cell("**ResultB14_2").Str = "□"
                    Me.Creator.Cell("**ResultB14_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB14_DL", 49)
            End Select
            'B15
            Select Case Me.Data.B15.Result
                Case 1
                    Me.Creator.Cell("**ResultB15_1").Str = "■"
                    Me.Creator.Cell("**ResultB15_2").Str = "□"
                    Me.Creator.Cell("**ResultB15_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB15_1").Str = "□"
                    Me.Creator.Cell("**ResultB15_2").Str = "■"
                    Me.Creator.Cell("**ResultB15_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB15_1").Str = "□"
                    Me.Creator.Cell("**ResultB15_2").Str = "□"
                    Me.Creator.Cell("**ResultB15_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB15_1").Str = "□"
                    Me.Creator.Cell("**ResultB15_2").Str = "□"
                    Me.Creator.Cell("**ResultB15_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB15_DL", 49)
            End Select
            'B16
            Select Case Me.Data.B16.Result
                Case 1
                    Me.Creator.Cell("**ResultB16_1").Str = "■"
                    Me.Creator.Cell("**ResultB16_2").Str = "□"
                    Me.Creator.Cell("**ResultB16_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB16_1").Str = "□"
                    Me.Creator.Cell("**ResultB16_2").Str = "■"
                    Me.Creator.Cell("**ResultB16_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB16_1").Str = "□"
                    Me.Creator.Cell("**ResultB16_2").Str = "□"
                    Me.Creator.Cell("**ResultB16_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB16_1").Str = "□"
                    Me.Creator.Cell("**ResultB16_2").Str = "□"
                    Me.Creator.Cell("**ResultB16_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB16_DL", 49)
            End Select
            'B17
            Select Case Me.Data.B17.Result
                Case 1
                    Me.Creator.Cell("**ResultB17_1").Str = "■"
                    Me.Creator.Cell("**ResultB17_2").Str = "□"
                    Me.Creator.Cell("**ResultB17_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB17_1").Str = "□"
                    Me.Creator.Cell("**ResultB17_2").Str = "■"
                    Me.Creator.Cell("**ResultB17_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB17_1").Str = "□"
                    Me.Creator.Cell("**ResultB17_2").Str = "□"
                    Me.Creator.Cell("**ResultB17_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB17_1").Str = "□"
                    Me.Creator.Cell("**ResultB17_2").Str = "□"
                    Me.Creator.Cell("**ResultB17_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB17_DL", 49)
            End Select
            'B18
            Select Case Me.Data.B18.Result
                Case 1
                    Me.Creator.Cell("**ResultB18_1").Str = "■"
                    Me.Creator.Cell("**ResultB18_2").Str = "□"
                    Me.Creator.Cell("**ResultB18_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB18_1").Str = "□"
                    Me.Creator.Cell("**ResultB18_2").Str = "■"
                    Me.Creator.Cell("**ResultB18_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB18_1").Str = "□"
                    Me.Creator.Cell("**ResultB18_2").Str = "□"
                    Me.Creator.Cell("**ResultB18_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB18_1").Str = "□"
                    Me.Creator.Cell("**ResultB18_2").Str = "□"
                    Me.Creator.Cell("**ResultB18_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB18_DL", 49)
            End Select
            'B19
            Select Case Me.Data.B19.Result
                Case 1
                    Me.Creator.Cell("**ResultB19_1").Str = "■"
                    Me.Creator.Cell("**ResultB19_2").Str = "□"
                    Me.Creator.Cell("**ResultB19_3").Str = "□"
                    iBUcheck = True
                Case 2
                    Me.Creator.Cell("**ResultB19_1").Str = "□"
                    Me.Creator.Cell("**ResultB19_2").Str = "■"
                    Me.Creator.Cell("**ResultB19_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB19_1").Str = "□"
                    Me.Creator.Cell("**ResultB19_2").Str = "□"
                    Me.Creator.Cell("**ResultB19_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**ResultB19_1").Str = "□"
                    Me.Creator.Cell("**ResultB19_2").Str = "□"
                    Me.Creator.Cell("**ResultB19_3").Str = "□"
                    clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultB19_DL", 49)
            End Select

            '判断
            If iBUcheck = False Then
                ' iBUcheck is this function's own local. The two summary sheets agree only because
                ' both read the same items under the same rule.
                Me.Creator.Cell("**Judgment_1").Str = "□"
                Me.Creator.Cell("**Judgment_2").Str = "■"
            ElseIf iBUcheck = True Then
                Me.Creator.Cell("**Judgment_1").Str = "■"
                Me.Creator.Cell("**Judgment_2").Str = "□"
            Else
                Me.Creator.Cell("**Judgment_1").Str = "□"
                Me.Creator.Cell("**Judgment_2").Str = "□"
            End If

            '検査者設定
            Me.Creator.Cell("**EngineerName").Str = Me.Data.Info.EngineerName
            Me.Creator.Cell("**LectureInstitution").Str = Me.Data.Info.LectureInstitution
            Me.Creator.Cell("**CertificateNo").Str = Me.Data.Info.CertificateNo

            Select Case Me.Data.Info.EngineerType
                Case 1
                    Me.Creator.Cell("**EngineerType_1").Str = "■"
                    Me.Creator.Cell("**EngineerType_2").Str = "□"
                    Me.Creator.Cell("**EngineerType_3").Str = "□"
                Case 2
                    Me.Creator.Cell("**EngineerType_1").Str = "□"
                    Me.Creator.Cell("**EngineerType_2").Str = "■"
                    Me.Creator.Cell("**EngineerType_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**EngineerType_1").Str = "□"
                    Me.Creator.Cell("**EngineerType_2").Str = "□"
                    Me.Creator.Cell("**EngineerType_3").Str = "■"
                Case Else
                    Me.Creator.Cell("**EngineerType_1").Str = "□"
                    Me.Creator.Cell("**EngineerType_2").Str = "□"
                    Me.Creator.Cell("**EngineerType_3").Str = "□"
            End Select
            Me.Creator.Cell("**EngineerRegistName").Str = Me.Data.Info.EngineerRegistName
            Select Case Me.Data.Info.EngineerRegistType
                Case 1
                    Me.Creator.Cell("**EngineerRegistType_1").Str = "■"
                    Me.Creator.Cell("**EngineerRegistType_2").Str = "□"
                Case 2
                    Me.Creator.Cell("**EngineerRegistType_1").Str = "□"
                    Me.Creator.Cell("**EngineerRegistType_2").Str = "■"
                Case Else
                    Me.Creator.Cell("**EngineerRegistType_1").Str = "□"
                    Me.Creator.Cell("**EngineerRegistType_2").Str = "□"
            End Select
            Me.Creator.Cell("**EngineerRegistNo").Str = Me.Data.Info.EngineerRegistNo
            Me.Creator.Cell("**OfficeName").Str = Me.Data.Info.OfficeName
            Me.Creator.Cell("**OfficeRegistName").Str = Me.Data.Info.OfficeRegistName
            Me.Creator.Cell("**OfficeRegistNo").Str = Me.Data.Info.OfficeRegistNo

            ' Result 4 clears all three boxes. Values outside 1 to 4 write nothing, so those three
            ' cells keep whatever the template holds.
            Select Case Me.Data.B20.Result
                ' B20 is read after the judgment and never sets iBUcheck, so its result has no
                ' effect on Judgment_1 or Judgment_2.
                Case 1
                    Me.Creator.Cell("**ResultB20_1").Str = "■"
                    Me.Creator.Cell("**ResultB20_2").Str = "□"
                    Me.Creator.Cell("**ResultB20_3").Str = "□"
                Case 2
                    Me.Creator.Cell("**ResultB20_1").Str = "□"
                    Me.Creator.Cell("**ResultB20_2").Str = "■"
                    Me.Creator.Cell("**ResultB20_3").Str = "□"
                Case 3
                    Me.Creator.Cell("**ResultB20_1").Str = "□"
                    Me.Creator.Cell("**ResultB20_2").Str = "□"
                    Me.Creator.Cell("**ResultB20_3").Str = "■"
                Case 4
                    Me.Creator.Cell("**ResultB20_1").Str = "□"
                    Me.Creator.Cell("**ResultB20_2").Str = "□"
                    Me.Creator.Cell("**ResultB20_3").Str = "□"
            End Select
            '書面選択
            buDocName = String.Empty

            ' The document list depends on the B20.Check1 branch. 1 lists the documents from the
            ' Check2 flags and 2 lists those from the Check5 flags. Any other value leaves the
            ' cell empty, even when flags are set.
            Select Case Me.Data.B20.Check1
                ' Check1 1 lists up to five names from the Check2 flags. They appear in the fixed
                ' order a, i, u, e, o, whatever order the flags were set in.
                Case 1
                    ' The separator is tested against the text built so far, so " / " only goes
                    ' between names. For example, Check2_a and Check2_i both True give "確認済証 /
                    ' 検査済証", and Check2_i alone gives "検査済証".
                    buDocName &= IIf(Me.Data.B20.Check2_a = True, IIf(buDocName = String.Empty, "", " / ") & "確認済証", "")
                    ' IIf evaluates both of its branches every time. That costs nothing here,
                    ' because every argument is a plain string or a Boolean flag.
                    buDocName &= IIf(Me.Data.B20.Check2_i = True, IIf(buDocName = String.Empty, "", " / ") & "検査済証", "")
                    buDocName &= IIf(Me.Data.B20.Check2_u = True, IIf(buDocName = String.Empty, "", " / ") & "確認台帳記載事項照明", "")
                    buDocName &= IIf(Me.Data.B20.Check2_e = True, IIf(buDocName = String.Empty, "", " / ") & "新築時の建設住宅性能評価書", "")
                    buDocName &= IIf(Me.Data.B20.Check2_o = True, IIf(buDocName = String.Empty, "", " / ") & "（新築）住宅瑕疵担保責任保険の付保証明書", "")
                ' Check1 2 lists up to eight names from the Check5 flags, in the order a, i, u, e,
                ' o, ka, ki, ke. For example, Check5_u and Check5_ki both True give "耐震基準適合証明書 /
                ' 構造計算書".
                Case 2
                    buDocName &= IIf(Me.Data.B20.Check5_a = True, IIf(buDocName = String.Empty, "", " / ") & "既存住宅に係る建設住宅性能評価書（耐震等級1以上のもの）", "")
                    buDocName &= IIf(Me.Data.B20.Check5_i = True, IIf(buDocName = String.Empty, "", " / ") & "既存住宅売買瑕疵保険の付保証明書", "")
                    buDocName &= IIf(Me.Data.B20.Check5_u = True, IIf(buDocName = String.Empty, "", " / ") & "耐震基準適合証明書", "")
                    buDocName &= IIf(Me.Data.B20.Check5_e = True, IIf(buDocName = String.Empty, "", " / ") & "住宅耐震改修証明書", "")
                    buDocName &= IIf(Me.Data.B20.Check5_o = True, IIf(buDocName = String.Empty, "", " / ") & "耐震診断の結果報告書", "")
                    buDocName &= IIf(Me.Data.B20.Check5_ka = True, IIf(buDocName = String.Empty, "", " / ") & "固定資産税減額証明書", "")
                    buDocName &= IIf(Me.Data.B20.Check5_ki = True, IIf(buDocName = String.Empty, "", " / ") & "構造計算書", "")
                    buDocName &= IIf(Me.Data.B20.Check5_ke = True, IIf(buDocName = String.Empty, "", " / ") & "構造確認書", "")
            End Select
            ' The list is written even when empty, which blanks any template text in DocumentName.
            Me.Creator.Cell("**DocumentName").Str = buDocName


            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' This sheet has no data fields. Only its presence is checked, so a missing or renamed sheet
    ''' still makes Create return False.
    ''' </summary>
    Public Function 第3面() As Boolean

        Dim ret As Boolean = False

        Try
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第3面.ToString)

            ' Reached as soon as the sheet is selected. Everything on the sheet comes from the
            ' template.
            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' As with 第3面, only the sheet lookup is done here.
    ''' </summary>
    Public Function 第4面() As Boolean

        Dim ret As Boolean = False

        Try
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第4面.ToString)

            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Detail sheet for B01. Every group is first reset to □ and then one box is marked ■. A value
    ''' outside the listed cases therefore leaves the whole group empty instead of keeping template
    ''' marks.
    ''' </summary>
    Public Function 第5面() As Boolean

        Dim ret As Boolean = False
        Try
            ' Only B01 is read on this sheet. The result, the Check groups, the direction flags
            ' and the remark all come from Me.Data.B01.
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第5面.ToString)
            '基礎
            Me.Creator.Cell("**B01_Result1").Str = "□"
            Me.Creator.Cell("**B01_Result2").Str = "□"
            Me.Creator.Cell("**B01_Result3").Str = "□"
            Me.Creator.Cell("**B01_Result4").Str = "□"
            ' Result has four boxes here. On the summary sheets a result of 4 falls into the
            ' cleared, double-lined case.
            Select Case Me.Data.B01.Result
                ' For example, Result 3 gives □□■□ across B01_Result1 to B01_Result4, and 0 gives
                ' four □.
                Case 1
                    Me.Creator.Cell("**B01_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B01_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B01_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B01_Result4").Str = "■"
            End Select
            Me.Creator.Cell("**B01_Check1_1").Str = "□"
            Me.Creator.Cell("**B01_Check1_2").Str = "□"
            Me.Creator.Cell("**B01_Check1_3").Str = "□"
            ' Check1 is a three-box single choice. Values 1 to 3 mark one box, and anything else
            ' leaves the three □ written just above.
            Select Case Me.Data.B01.Check1
                Case 1
                    Me.Creator.Cell("**B01_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B01_Check1_2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B01_Check1_3").Str = "■"
            End Select
            Me.Creator.Cell("**B01_Check2_1").Str = "□"
            Me.Creator.Cell("**B01_Check2_2").Str = "□"
            ' Check2, like Check3 to Check6 after it, has two boxes, so only 1 and 2 mark
            ' anything.
            Select Case Me.Data.B01.Check2
                Case 1
                    Me.Creator.Cell("**B01_Check2_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B01_Check2_2").Str = "■"
            End Select
            '基礎の種類
            Select Case Me.Data.B01.Check2_a_E
                ' The four direction flags _E, _W, _S and _N are independent Booleans. Several can
                ' be checked at once, unlike the numbered groups, where only one box is marked.
                Case False
                    Me.Creator.Cell("**B01_Check2_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check2_a_E").Str = "■"
            End Select
            ' A Select on a Boolean has exactly these two cases, so each direction cell is written
            ' on every run, either □ or ■.
            Select Case Me.Data.B01.Check2_a_W
                Case False
                    Me.Creator.Cell("**B01_Check2_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check2_a_W").Str = "■"
            End Select
            Select Case Me.Data.B01.Check2_a_S
                Case False
                    Me.Creator.Cell("**B01_Check2_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check2_a_S").Str = "■"
            End Select
            Select Case Me.Data.B01.Check2_a_N
                Case False
                    Me.Creator.Cell("**B01_Check2_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check2_a_N").Str = "■"
            End Select
            ' Free text is copied unchanged, so the template cell's format decides how it shows.
            Me.Creator.Cell("**B01_Check2_b").Str = Me.Data.B01.Check2_b
            Me.Creator.Cell("**B01_Check3_1").Str = "□"
            Me.Creator.Cell("**B01_Check3_2").Str = "□"
            Select Case Me.Data.B01.Check3
                Case 1
                    Me.Creator.Cell("**B01_Check3_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B01_Check3_2").Str = "■"
            End Select
            '躯体
            Select Case Me.Data.B01.Check3_a_E
                Case False
                    Me.Creator.Cell("**B01_Check3_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check3_a_E").Str = "■"
            End Select
            Select Case Me.Data.B01.Check3_a_W
                Case False
                    Me.Creator.Cell("**B01_Check3_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check3_a_W").Str = "■"
            End Select
            Select Case Me.Data.B01.Check3_a_S
                Case False
                    Me.Creator.Cell("**B01_Check3_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check3_a_S").Str = "■"
            End Select
            Select Case Me.Data.B01.Check3_a_N
                Case False
                    Me.Creator.Cell("**B01_Check3_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check3_a_N").Str = "■"
            End Select
            ' Check3_b is the text paired with the Check3 group. It is written after Check3's four
            ' direction flags, just as Check2_b follows Check2's.
            Me.Creator.Cell("**B01_Check3_b").Str = Me.Data.B01.Check3_b
            Me.Creator.Cell("**B01_Check4_1").Str = "□"
            Me.Creator.Cell("**B01_Check4_2").Str = "□"
            Select Case Me.Data.B01.Check4
                Case 1
                    Me.Creator.Cell("**B01_Check4_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B01_Check4_2").Str = "■"
            End Select
            Select Case Me.Data.B01.Check4_a_E
                Case False
                    Me.Creator.Cell("**B01_Check4_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check4_a_E").Str = "■"
            End Select
            Select Case Me.Data.B01.Check4_a_W
                Case False
                    Me.Creator.Cell("**B01_Check4_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check4_a_W").Str = "■"
            End Select
            Select Case Me.Data.B01.Check4_a_S
                Case False
                    Me.Creator.Cell("**B01_Check4_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check4_a_S").Str = "■"
            End Select
            Select Case Me.Data.B01.Check4_a_N
                Case False
                    Me.Creator.Cell("**B01_Check4_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check4_a_N").Str = "■"
            End Select
            ' Check4 has two further two-box choices, Check4_b and Check4_c. Each is reset and
            ' marked on its own, so they can differ from Check4 itself.
            Me.Creator.Cell("**B01_Check4_b_1").Str = "□"
            Me.Creator.Cell("**B01_Check4_b_2").Str = "□"
            Select Case Me.Data.B01.Check4_b
                Case 1
                    Me.Creator.Cell("**B01_Check4_b_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B01_Check4_b_2").Str = "■"
            End Select
            Me.Creator.Cell("**B01_Check4_c_1").Str = "□"
            Me.Creator.Cell("**B01_Check4_c_2").Str = "□"
            Select Case Me.Data.B01.Check4_c
                Case 1
                    Me.Creator.Cell("**B01_Check4_c_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B01_Check4_c_2").Str = "■"
            End Select
            Me.Creator.Cell("**B01_Check5_1").Str = "□"
            Me.Creator.Cell("**B01_Check5_2").Str = "□"
            Select Case Me.Data.B01.Check5
                Case 1
                    Me.Creator.Cell("**B01_Check5_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B01_Check5_2").Str = "■"
            End Select
            Select Case Me.Data.B01.Check5_a_E
                Case False
                    Me.Creator.Cell("**B01_Check5_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check5_a_E").Str = "■"
            End Select
            Select Case Me.Data.B01.Check5_a_W
                Case False
                    Me.Creator.Cell("**B01_Check5_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check5_a_W").Str = "■"
            End Select
            Select Case Me.Data.B01.Check5_a_S
                Case False
                    Me.Creator.Cell("**B01_Check5_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check5_a_S").Str = "■"
            End Select
            Select Case Me.Data.B01.Check5_a_N
                Case False
                    Me.Creator.Cell("**B01_Check5_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check5_a_N").Str = "■"
            End Select
            Me.Creator.Cell("**B01_Check6_1").Str = "□"
            Me.Creator.Cell("**B01_Check6_2").Str = "□"
            Select Case Me.Data.B01.Check6
                Case 1
                    Me.Creator.Cell("**B01_Check6_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B01_Check6_2").Str = "■"
            End Select
            Select Case Me.Data.B01.Check6_a_E
                Case False
                    Me.Creator.Cell("**B01_Check6_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check6_a_E").Str = "■"
            End Select
            Select Case Me.Data.B01.Check6_a_W
                Case False
                    Me.Creator.Cell("**B01_Check6_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check6_a_W").Str = "■"
            End Select
            Select Case Me.Data.B01.Check6_a_S
                Case False
                    Me.Creator.Cell("**B01_Check6_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check6_a_S").Str = "■"
            End Select
            Select Case Me.Data.B01.Check6_a_N
                Case False
                    Me.Creator.Cell("**B01_Check6_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B01_Check6_a_N").Str = "■"
            End Select
            ' Only B01's remark goes to this sheet's Bikou cell.
            Me.Creator.Cell("**Bikou").Str = Me.Data.B01.Bikou

            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Detail sheet for B02 and B03, using the same clear-then-mark pattern as 第5面.
    ''' </summary>
    Public Function 第6面() As Boolean

        Dim ret As Boolean = False

        Try
            ' This sheet carries two items. The Result boxes of both are written first, then each
            ' item's Check groups, then one joined remark.
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第6面.ToString)
            '床組
            Me.Creator.Cell("**B02_Result1").Str = "□"
            Me.Creator.Cell("**B02_Result2").Str = "□"
            Me.Creator.Cell("**B02_Result3").Str = "□"
            Me.Creator.Cell("**B02_Result4").Str = "□"
            Select Case Me.Data.B02.Result
                Case 1
                    Me.Creator.Cell("**B02_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B02_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B02_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B02_Result4").Str = "■"
            End Select
            '床
            Me.Creator.Cell("**B03_Result1").Str = "□"
            Me.Creator.Cell("**B03_Result2").Str = "□"
            Me.Creator.Cell("**B03_Result3").Str = "□"
            Me.Creator.Cell("**B03_Result4").Str = "□"
            ' B03 has its own four Result cells, so B02 and B03 can show different boxes on the
            ' same sheet.
            Select Case Me.Data.B03.Result
                Case 1
                    Me.Creator.Cell("**B03_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B03_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B03_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B03_Result4").Str = "■"
            End Select
            '床組
            Me.Creator.Cell("**B02_Check1_1").Str = "□"
            Me.Creator.Cell("**B02_Check1_2").Str = "□"
            ' B02 has a single two-box Check group followed by two text cells.
            Select Case Me.Data.B02.Check1
                Case 1
                    Me.Creator.Cell("**B02_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B02_Check1_2").Str = "■"
            End Select
            ' The _a and _b values are written through .Str with no conversion, so they show
            ' exactly as stored.
            Me.Creator.Cell("**B02_Check1_a").Str = Me.Data.B02.Check1_a
            Me.Creator.Cell("**B02_Check1_b").Str = Me.Data.B02.Check1_b
            '床
            Me.Creator.Cell("**B03_Check1_1").Str = "□"
            Me.Creator.Cell("**B03_Check1_2").Str = "□"
            Select Case Me.Data.B03.Check1
                Case 1
                    Me.Creator.Cell("**B03_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B03_Check1_2").Str = "■"
            End Select
            Me.Creator.Cell("**B03_Check1_a").Str = Me.Data.B03.Check1_a
            Me.Creator.Cell("**B03_Check1_b").Str = Me.Data.B03.Check1_b
            ' B03 has three two-box groups. Check2 has only an _a text, while Check1 and Check3
            ' have both _a and _b.
            Me.Creator.Cell("**B03_Check2_1").Str = "□"
            Me.Creator.Cell("**B03_Check2_2").Str = "□"
            Select Case Me.Data.B03.Check2
                Case 1
                    Me.Creator.Cell("**B03_Check2_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B03_Check2_2").Str = "■"
            End Select
            Me.Creator.Cell("**B03_Check2_a").Str = Me.Data.B03.Check2_a
            Me.Creator.Cell("**B03_Check3_1").Str = "□"
            Me.Creator.Cell("**B03_Check3_2").Str = "□"
            Select Case Me.Data.B03.Check3
                Case 1
                    Me.Creator.Cell("**B03_Check3_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B03_Check3_2").Str = "■"
            End Select
            Me.Creator.Cell("**B03_Check3_a").Str = Me.Data.B03.Check3_a
            Me.Creator.Cell("**B03_Check3_b").Str = Me.Data.B03.Check3_b
            ' Remarks of several items are joined with a line break. An empty first remark still
            ' leaves the break, so the second remark then starts on the second line of the cell.
            Me.Creator.Cell("**Bikou").Str = Me.Data.B02.Bikou & vbCrLf & Me.Data.B03.Bikou

            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Detail sheet for B04, with four numbered groups and their text fields.
    ''' </summary>
    Public Function 第7面() As Boolean

        Dim ret As Boolean = False

        Try
            ' Only B04 is read on this sheet.
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第7面.ToString)
            '柱が+梁
            Me.Creator.Cell("**B04_Result1").Str = "□"
            Me.Creator.Cell("**B04_Result2").Str = "□"
            Me.Creator.Cell("**B04_Result3").Str = "□"
            Me.Creator.Cell("**B04_Result4").Str = "□"
            ' For example, B04.Result 2 marks B04_Result2 here and ResultB04_2 on both summary
            ' sheets.
            Select Case Me.Data.B04.Result
                Case 1
                    Me.Creator.Cell("**B04_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B04_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B04_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B04_Result4").Str = "■"
            End Select
            Me.Creator.Cell("**B04_Check1_1").Str = "□"
            Me.Creator.Cell("**B04_Check1_2").Str = "□"
            ' Each of Check1 to Check4 is a two-box single choice followed by its text cells.
            ' Check4 is followed by _a only.
            Select Case Me.Data.B04.Check1
                Case 1
                    Me.Creator.Cell("**B04_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B04_Check1_2").Str = "■"
            End Select
            Me.Creator.Cell("**B04_Check1_a").Str = Me.Data.B04.Check1_a
            Me.Creator.Cell("**B04_Check1_b").Str = Me.Data.B04.Check1_b
            Me.Creator.Cell("**B04_Check2_1").Str = "□"
            Me.Creator.Cell("**B04_Check2_2").Str = "□"
            Select Case Me.Data.B04.Check2
                Case 1
                    Me.Creator.Cell("**B04_Check2_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B04_Check2_2").Str = "■"
            End Select
            Me.Creator.Cell("**B04_Check2_a").Str = Me.Data.B04.Check2_a
            Me.Creator.Cell("**B04_Check2_b").Str = Me.Data.B04.Check2_b
            Me.Creator.Cell("**B04_Check3_1").Str = "□"
            Me.Creator.Cell("**B04_Check3_2").Str = "□"
            Select Case Me.Data.B04.Check3
                Case 1
                    Me.Creator.Cell("**B04_Check3_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B04_Check3_2").Str = "■"
            End Select
            Me.Creator.Cell("**B04_Check3_a").Str = Me.Data.B04.Check3_a
            Me.Creator.Cell("**B04_Check3_b").Str = Me.Data.B04.Check3_b
            Me.Creator.Cell("**B04_Check4_1").Str = "□"
            Me.Creator.Cell("**B04_Check4_2").Str = "□"
            Select Case Me.Data.B04.Check4
                Case 1
                    Me.Creator.Cell("**B04_Check4_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B04_Check4_2").Str = "■"
            End Select
            Me.Creator.Cell("**B04_Check4_a").Str = Me.Data.B04.Check4_a
            ' With a single item on this sheet, the remark is written as it is, with no line break
            ' added.
            Me.Creator.Cell("**Bikou").Str = Me.Data.B04.Bikou

            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Detail sheet for B05. The 1 to 4 group Check1 is followed by six groups that each have
    ''' direction flags.
    ''' </summary>
    Public Function 第8面() As Boolean

        Dim ret As Boolean = False

        Try
            ' Only B05 is read here, through its Result group, Check1 and six two-box groups.
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第8面.ToString)
            '外壁
            Me.Creator.Cell("**B05_Result1").Str = "□"
            Me.Creator.Cell("**B05_Result2").Str = "□"
            Me.Creator.Cell("**B05_Result3").Str = "□"
            Me.Creator.Cell("**B05_Result4").Str = "□"
            Select Case Me.Data.B05.Result
                Case 1
                    Me.Creator.Cell("**B05_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B05_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B05_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B05_Result4").Str = "■"
            End Select
            '種類
            Me.Creator.Cell("**B05_Check1_1").Str = "□"
            Me.Creator.Cell("**B05_Check1_2").Str = "□"
            Me.Creator.Cell("**B05_Check1_3").Str = "□"
            Me.Creator.Cell("**B05_Check1_4").Str = "□"
            ' Check1 is the one four-box Check group on this sheet. For example, 4 gives □□□■ and
            ' 0 gives four □.
            Select Case Me.Data.B05.Check1
                Case 1
                    Me.Creator.Cell("**B05_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B05_Check1_2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B05_Check1_3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B05_Check1_4").Str = "■"
            End Select
            '躯体
            Me.Creator.Cell("**B05_Check2_1").Str = "□"
            Me.Creator.Cell("**B05_Check2_2").Str = "□"
            ' Check2 to Check7 are two-box groups, each followed by its four direction flags. Only
            ' Check2, Check3 and Check5 also get a text cell.
            Select Case Me.Data.B05.Check2
                Case 1
                    Me.Creator.Cell("**B05_Check2_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B05_Check2_2").Str = "■"
            End Select
            Select Case Me.Data.B05.Check2_a_E
                Case False
                    Me.Creator.Cell("**B05_Check2_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check2_a_E").Str = "■"
            End Select
            Select Case Me.Data.B05.Check2_a_W
                Case False
                    Me.Creator.Cell("**B05_Check2_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check2_a_W").Str = "■"
            End Select
            Select Case Me.Data.B05.Check2_a_S
                Case False
                    Me.Creator.Cell("**B05_Check2_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check2_a_S").Str = "■"
            End Select
            Select Case Me.Data.B05.Check2_a_N
                Case False
                    Me.Creator.Cell("**B05_Check2_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check2_a_N").Str = "■"
            End Select
            Me.Creator.Cell("**B05_Check2_b").Str = Me.Data.B05.Check2_b
            Me.Creator.Cell("**B05_Check3_1").Str = "□"
            Me.Creator.Cell("**B05_Check3_2").Str = "□"
            Select Case Me.Data.B05.Check3
                Case 1
                    Me.Creator.Cell("**B05_Check3_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B05_Check3_2").Str = "■"
            End Select
            Select Case Me.Data.B05.Check3_a_E
                Case False
                    Me.Creator.Cell("**B05_Check3_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check3_a_E").Str = "■"
            End Select
            Select Case Me.Data.B05.Check3_a_W
                Case False
                    Me.Creator.Cell("**B05_Check3_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check3_a_W").Str = "■"
            End Select
            Select Case Me.Data.B05.Check3_a_S
                Case False
                    Me.Creator.Cell("**B05_Check3_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check3_a_S").Str = "■"
            End Select
            Select Case Me.Data.B05.Check3_a_N
                Case False
                    Me.Creator.Cell("**B05_Check3_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check3_a_N").Str = "■"
            End Select
            Me.Creator.Cell("**B05_Check3_b").Str = Me.Data.B05.Check3_b
            '取り合い
            Me.Creator.Cell("**B05_Check4_1").Str = "□"
            Me.Creator.Cell("**B05_Check4_2").Str = "□"
            Select Case Me.Data.B05.Check4
                Case 1
                    Me.Creator.Cell("**B05_Check4_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B05_Check4_2").Str = "■"
            End Select
            Select Case Me.Data.B05.Check4_a_E
                Case False
                    Me.Creator.Cell("**B05_Check4_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check4_a_E").Str = "■"
            End Select
            Select Case Me.Data.B05.Check4_a_W
                Case False
                    Me.Creator.Cell("**B05_Check4_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check4_a_W").Str = "■"
            End Select
            Select Case Me.Data.B05.Check4_a_S
                Case False
                    Me.Creator.Cell("**B05_Check4_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check4_a_S").Str = "■"
            End Select
            Select Case Me.Data.B05.Check4_a_N
                Case False
                    Me.Creator.Cell("**B05_Check4_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check4_a_N").Str = "■"
            End Select
            '隅角の処理
            Me.Creator.Cell("**B05_Check5_1").Str = "□"
            Me.Creator.Cell("**B05_Check5_2").Str = "□"
            Select Case Me.Data.B05.Check5
                Case 1
                    Me.Creator.Cell("**B05_Check5_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B05_Check5_2").Str = "■"
            End Select
            Select Case Me.Data.B05.Check5_a_E
                Case False
                    Me.Creator.Cell("**B05_Check5_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check5_a_E").Str = "■"
            End Select
            Select Case Me.Data.B05.Check5_a_W
                Case False
                    Me.Creator.Cell("**B05_Check5_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check5_a_W").Str = "■"
            End Select
            Select Case Me.Data.B05.Check5_a_S
                Case False
                    Me.Creator.Cell("**B05_Check5_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check5_a_S").Str = "■"
            End Select
            Select Case Me.Data.B05.Check5_a_N
                Case False
                    Me.Creator.Cell("**B05_Check5_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check5_a_N").Str = "■"
            End Select
            Me.Creator.Cell("**B05_Check5_b").Str = Me.Data.B05.Check5_b
            '躯体取り合い
            Me.Creator.Cell("**B05_Check6_1").Str = "□"
            Me.Creator.Cell("**B05_Check6_2").Str = "□"
            Select Case Me.Data.B05.Check6
                Case 1
                    Me.Creator.Cell("**B05_Check6_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B05_Check6_2").Str = "■"
            End Select
            Select Case Me.Data.B05.Check6_a_E
                Case False
                    Me.Creator.Cell("**B05_Check6_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check6_a_E").Str = "■"
            End Select
            Select Case Me.Data.B05.Check6_a_W
                Case False
                    Me.Creator.Cell("**B05_Check6_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check6_a_W").Str = "■"
            End Select
            Select Case Me.Data.B05.Check6_a_S
                Case False
                    Me.Creator.Cell("**B05_Check6_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check6_a_S").Str = "■"
            End Select
            Select Case Me.Data.B05.Check6_a_N
                Case False
                    Me.Creator.Cell("**B05_Check6_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check6_a_N").Str = "■"
            End Select
            '防火措置
            Me.Creator.Cell("**B05_Check7_1").Str = "□"
            Me.Creator.Cell("**B05_Check7_2").Str = "□"
            Select Case Me.Data.B05.Check7
                Case 1
                    Me.Creator.Cell("**B05_Check7_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B05_Check7_2").Str = "■"
            End Select
            Select Case Me.Data.B05.Check7_a_E
                Case False
                    Me.Creator.Cell("**B05_Check7_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check7_a_E").Str = "■"
            End Select
            Select Case Me.Data.B05.Check7_a_W
                Case False
                    Me.Creator.Cell("**B05_Check7_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check7_a_W").Str = "■"
            End Select
            Select Case Me.Data.B05.Check7_a_S
                Case False
                    Me.Creator.Cell("**B05_Check7_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check7_a_S").Str = "■"
            End Select
            Select Case Me.Data.B05.Check7_a_N
                Case False
                    Me.Creator.Cell("**B05_Check7_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B05_Check7_a_N").Str = "■"
            End Select
            '備考
            Me.Creator.Cell("**Bikou").Str = Me.Data.B05.Bikou


            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Detail sheet for B06 and B07, which share the Bikou cell.
    ''' </summary>
    Public Function 第9面() As Boolean

        Dim ret As Boolean = False

        Try
            ' Reads B06 and B07.
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第9面.ToString)
            'バルコニーおよび開口部廻り
            Me.Creator.Cell("**B06_Result1").Str = "□"
            Me.Creator.Cell("**B06_Result2").Str = "□"
            Me.Creator.Cell("**B06_Result3").Str = "□"
            Me.Creator.Cell("**B06_Result4").Str = "□"
            ' B06 and B07 each get their own four Result boxes before any Check group is written.
            Select Case Me.Data.B06.Result
                Case 1
                    Me.Creator.Cell("**B06_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B06_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B06_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B06_Result4").Str = "■"
            End Select
            '共用廊下
            Me.Creator.Cell("**B07_Result1").Str = "□"
            Me.Creator.Cell("**B07_Result2").Str = "□"
            Me.Creator.Cell("**B07_Result3").Str = "□"
            Me.Creator.Cell("**B07_Result4").Str = "□"
            Select Case Me.Data.B07.Result
                Case 1
                    Me.Creator.Cell("**B07_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B07_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B07_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B07_Result4").Str = "■"
            End Select
            'バルコニーおよび開口部廻り
            Me.Creator.Cell("**B06_Check1_1").Str = "□"
            Me.Creator.Cell("**B06_Check1_2").Str = "□"
            ' B06 has one two-box group with four direction flags and one text cell.
            Select Case Me.Data.B06.Check1
                Case 1
                    Me.Creator.Cell("**B06_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B06_Check1_2").Str = "■"
            End Select
            '防水の排水の種類
            Select Case Me.Data.B06.Check1_a_E
                Case False
                    Me.Creator.Cell("**B06_Check1_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B06_Check1_a_E").Str = "■"
            End Select
            Select Case Me.Data.B06.Check1_a_W
                Case False
                    Me.Creator.Cell("**B06_Check1_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B06_Check1_a_W").Str = "■"
            End Select
            Select Case Me.Data.B06.Check1_a_S
                Case False
                    Me.Creator.Cell("**B06_Check1_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B06_Check1_a_S").Str = "■"
            End Select
            Select Case Me.Data.B06.Check1_a_N
                Case False
                    Me.Creator.Cell("**B06_Check1_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B06_Check1_a_N").Str = "■"
            End Select
            Me.Creator.Cell("**B06_Check1_b").Str = Me.Data.B06.Check1_b
            '共用廊下
            Me.Creator.Cell("**B07_Check1_1").Str = "□"
            Me.Creator.Cell("**B07_Check1_2").Str = "□"
            ' B07 has two two-box groups, each followed by _a and _b text, and no direction flags.
            Select Case Me.Data.B07.Check1
                Case 1
                    Me.Creator.Cell("**B07_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B07_Check1_2").Str = "■"
            End Select
            Me.Creator.Cell("**B07_Check1_a").Str = Me.Data.B07.Check1_a
            Me.Creator.Cell("**B07_Check1_b").Str = Me.Data.B07.Check1_b
            '共用廊下
            Me.Creator.Cell("**B07_Check2_1").Str = "□"
            Me.Creator.Cell("**B07_Check2_2").Str = "□"
            Select Case Me.Data.B07.Check2
                Case 1
                    Me.Creator.Cell("**B07_Check2_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B07_Check2_2").Str = "■"
            End Select
            Me.Creator.Cell("**B07_Check2_a").Str = Me.Data.B07.Check2_a
            Me.Creator.Cell("**B07_Check2_b").Str = Me.Data.B07.Check2_b
            '備考
            Me.Creator.Cell("**Bikou").Str = Me.Data.B06.Bikou & vbCrLf & Me.Data.B07.Bikou

            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Detail sheet for B08 and B09.
    ''' </summary>
    Public Function 第10面() As Boolean

        Dim ret As Boolean = False

        Try
            ' Reads B08 and B09.
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第10面.ToString)
            '天井
            Me.Creator.Cell("**B08_Result1").Str = "□"
            Me.Creator.Cell("**B08_Result2").Str = "□"
            Me.Creator.Cell("**B08_Result3").Str = "□"
            Me.Creator.Cell("**B08_Result4").Str = "□"
            Select Case Me.Data.B08.Result
                Case 1
                    Me.Creator.Cell("**B08_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B08_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B08_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B08_Result4").Str = "■"
            End Select
            '屋根
            Me.Creator.Cell("**B09_Result1").Str = "□"
            Me.Creator.Cell("**B09_Result2").Str = "□"
            Me.Creator.Cell("**B09_Result3").Str = "□"
            Me.Creator.Cell("**B09_Result4").Str = "□"
            Select Case Me.Data.B09.Result
                Case 1
                    Me.Creator.Cell("**B09_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B09_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B09_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B09_Result4").Str = "■"
            End Select
            '天井
            Me.Creator.Cell("**B08_Check1_1").Str = "□"
            Me.Creator.Cell("**B08_Check1_2").Str = "□"
            ' B08's single group is followed by one text cell, and B09's group by two.
            Select Case Me.Data.B08.Check1
                Case 1
                    Me.Creator.Cell("**B08_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B08_Check1_2").Str = "■"
            End Select
            Me.Creator.Cell("**B08_Check1_a").Str = Me.Data.B08.Check1_a
            '屋根
            Me.Creator.Cell("**B09_Check1_1").Str = "□"
            Me.Creator.Cell("**B09_Check1_2").Str = "□"
            Select Case Me.Data.B09.Check1
                Case 1
                    Me.Creator.Cell("**B09_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B09_Check1_2").Str = "■"
            End Select
            Me.Creator.Cell("**B09_Check1_a").Str = Me.Data.B09.Check1_a
            Me.Creator.Cell("**B09_Check1_b").Str = Me.Data.B09.Check1_b
            '備考
            Me.Creator.Cell("**Bikou").Str = Me.Data.B08.Bikou & vbCrLf & Me.Data.B09.Bikou

            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Detail sheet for B10 and B24. B10's Check1 group has three boxes, while the other groups
    ''' here have two.
    ''' </summary>
    Public Function 第11面() As Boolean

        Dim ret As Boolean = False

        Try
            ' Reads B10 and B24, the two items that the summary sheets list one after the other.
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第11面.ToString)
            '蟻害
            Me.Creator.Cell("**B10_Result1").Str = "□"
            Me.Creator.Cell("**B10_Result2").Str = "□"
            Me.Creator.Cell("**B10_Result3").Str = "□"
            Me.Creator.Cell("**B10_Result4").Str = "□"
            ' For example, B10.Result 3 marks B10_Result3 here. On 第2面 the same value also checks
            ' ResultB10_Check2_3 and ResultB10_Check3_3.
            Select Case Me.Data.B10.Result
                Case 1
                    Me.Creator.Cell("**B10_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B10_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B10_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B10_Result4").Str = "■"
            End Select
            '腐朽等
            Me.Creator.Cell("**B24_Result1").Str = "□"
            Me.Creator.Cell("**B24_Result2").Str = "□"
            Me.Creator.Cell("**B24_Result3").Str = "□"
            Me.Creator.Cell("**B24_Result4").Str = "□"
            Select Case Me.Data.B24.Result
                Case 1
                    Me.Creator.Cell("**B24_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B24_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B24_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B24_Result4").Str = "■"
            End Select
            '蟻害
            Me.Creator.Cell("**B10_Check1_1").Str = "□"
            Me.Creator.Cell("**B10_Check1_2").Str = "□"
            Me.Creator.Cell("**B10_Check1_3").Str = "□"
            ' B10.Check1 has three boxes, so 3 is a valid choice here. The two-box groups below
            ' accept only 1 and 2.
            Select Case Me.Data.B10.Check1
                Case 1
                    Me.Creator.Cell("**B10_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B10_Check1_2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B10_Check1_3").Str = "■"
            End Select
            Me.Creator.Cell("**B10_Check2_1").Str = "□"
            Me.Creator.Cell("**B10_Check2_2").Str = "□"
            Select Case Me.Data.B10.Check2
                Case 1
                    Me.Creator.Cell("**B10_Check2_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B10_Check2_2").Str = "■"
            End Select
            Me.Creator.Cell("**B10_Check2_a").Str = Me.Data.B10.Check2_a

            '腐朽等
            Me.Creator.Cell("**B24_Check1_1").Str = "□"
            Me.Creator.Cell("**B24_Check1_2").Str = "□"
            ' B24 has one two-box group and one text cell.
            Select Case Me.Data.B24.Check1
                Case 1
                    Me.Creator.Cell("**B24_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B24_Check1_2").Str = "■"
            End Select
            Me.Creator.Cell("**B24_Check1_a").Str = Me.Data.B24.Check1_a

            '備考
            Me.Creator.Cell("**Bikou").Str = Me.Data.B10.Bikou & vbCrLf & Me.Data.B24.Bikou

            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Detail sheet for B11 and B12, including the measured values and location texts.
    ''' </summary>
    Public Function 第12面() As Boolean

        Dim ret As Boolean = False

        Try
            ' Reads B11 and B12.
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第12面.ToString)
            '鉄筋探査
            Me.Creator.Cell("**B11_Result1").Str = "□"
            Me.Creator.Cell("**B11_Result2").Str = "□"
            Me.Creator.Cell("**B11_Result3").Str = "□"
            Me.Creator.Cell("**B11_Result4").Str = "□"
            Select Case Me.Data.B11.Result
                Case 1
                    Me.Creator.Cell("**B11_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B11_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B11_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B11_Result4").Str = "■"
            End Select
            'コンクリート
            Me.Creator.Cell("**B12_Result1").Str = "□"
            Me.Creator.Cell("**B12_Result2").Str = "□"
            Me.Creator.Cell("**B12_Result3").Str = "□"
            Me.Creator.Cell("**B12_Result4").Str = "□"
            Select Case Me.Data.B12.Result
                Case 1
                    Me.Creator.Cell("**B12_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B12_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B12_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B12_Result4").Str = "■"
            End Select
            '鉄筋探査
            Me.Creator.Cell("**B11_Check1_1").Str = "□"
            Me.Creator.Cell("**B11_Check1_2").Str = "□"
            Select Case Me.Data.B11.Check1
                Case 1
                    Me.Creator.Cell("**B11_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B11_Check1_2").Str = "■"
            End Select
            Me.Creator.Cell("**B11_Check2_1").Str = "□"
            Me.Creator.Cell("**B11_Check2_2").Str = "□"
            ' B11.Check2 is followed by three text cells, _1a, _2a and _loc, each copied as
            ' stored.
            Select Case Me.Data.B11.Check2
                Case 1
                    Me.Creator.Cell("**B11_Check2_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B11_Check2_2").Str = "■"
            End Select
            Me.Creator.Cell("**B11_Check2_1a").Str = Me.Data.B11.Check2_1a
            Me.Creator.Cell("**B11_Check2_2a").Str = Me.Data.B11.Check2_2a
            Me.Creator.Cell("**B11_Check2_loc").Str = Me.Data.B11.Check2_loc
            Me.Creator.Cell("**B11_Check3_1").Str = "□"
            Me.Creator.Cell("**B11_Check3_2").Str = "□"
            ' Check3 is followed by two text cells and no location.
            Select Case Me.Data.B11.Check3
                Case 1
                    Me.Creator.Cell("**B11_Check3_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B11_Check3_2").Str = "■"
            End Select
            Me.Creator.Cell("**B11_Check3_1a").Str = Me.Data.B11.Check3_1a
            Me.Creator.Cell("**B11_Check3_2a").Str = Me.Data.B11.Check3_2a
            'コンクリート
            Me.Creator.Cell("**B12_Check1_1").Str = "□"
            Me.Creator.Cell("**B12_Check1_2").Str = "□"
            Select Case Me.Data.B12.Check1
                Case 1
                    Me.Creator.Cell("**B12_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B12_Check1_2").Str = "■"
            End Select
            ' B12's Check2 and Check3 each pair a two-box choice with a text value and a location
            ' text.
            Me.Creator.Cell("**B12_Check2_1").Str = "□"
            Me.Creator.Cell("**B12_Check2_2").Str = "□"
            Select Case Me.Data.B12.Check2
                Case 1
                    Me.Creator.Cell("**B12_Check2_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B12_Check2_2").Str = "■"
            End Select
            Me.Creator.Cell("**B12_Check2_a").Str = Me.Data.B12.Check2_a
            Me.Creator.Cell("**B12_Check2_loc").Str = Me.Data.B12.Check2_loc

            Me.Creator.Cell("**B12_Check3_1").Str = "□"
            Me.Creator.Cell("**B12_Check3_2").Str = "□"
            Select Case Me.Data.B12.Check3
                Case 1
                    Me.Creator.Cell("**B12_Check3_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B12_Check3_2").Str = "■"
            End Select
            Me.Creator.Cell("**B12_Check3_a").Str = Me.Data.B12.Check3_a
            Me.Creator.Cell("**B12_Check3_loc").Str = Me.Data.B12.Check3_loc

            '備考
            Me.Creator.Cell("**Bikou").Str = Me.Data.B11.Bikou & vbCrLf & Me.Data.B12.Bikou

            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Detail sheet for B13 to B16. All four remarks go into the single Bikou cell, separated by
    ''' line breaks.
    ''' </summary>
    Public Function 第13面() As Boolean

        Dim ret As Boolean = False

        Try
            ' Reads B13 to B16. Their four Result groups come first, then each item's Check groups
            ' in item order.
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第13面.ToString)
            '外壁
            Me.Creator.Cell("**B13_Result1").Str = "□"
            Me.Creator.Cell("**B13_Result2").Str = "□"
            Me.Creator.Cell("**B13_Result3").Str = "□"
            Me.Creator.Cell("**B13_Result4").Str = "□"
            Select Case Me.Data.B13.Result
                Case 1
                    Me.Creator.Cell("**B13_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B13_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B13_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B13_Result4").Str = "■"
            End Select
            '軒裏
            Me.Creator.Cell("**B14_Result1").Str = "□"
            Me.Creator.Cell("**B14_Result2").Str = "□"
            Me.Creator.Cell("**B14_Result3").Str = "□"
            Me.Creator.Cell("**B14_Result4").Str = "□"
            Select Case Me.Data.B14.Result
                Case 1
                    Me.Creator.Cell("**B14_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B14_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B14_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B14_Result4").Str = "■"
            End Select
            'バルコニーおよび開口部廻り
            Me.Creator.Cell("**B15_Result1").Str = "□"
            Me.Creator.Cell("**B15_Result2").Str = "□"
            Me.Creator.Cell("**B15_Result3").Str = "□"
            Me.Creator.Cell("**B15_Result4").Str = "□"
            Select Case Me.Data.B15.Result
                Case 1
                    Me.Creator.Cell("**B15_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B15_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B15_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B15_Result4").Str = "■"
            End Select
            '内壁
            Me.Creator.Cell("**B16_Result1").Str = "□"
            Me.Creator.Cell("**B16_Result2").Str = "□"
            Me.Creator.Cell("**B16_Result3").Str = "□"
            Me.Creator.Cell("**B16_Result4").Str = "□"
            Select Case Me.Data.B16.Result
                Case 1
                    Me.Creator.Cell("**B16_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B16_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B16_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B16_Result4").Str = "■"
            End Select
            '外壁
            Me.Creator.Cell("**B13_Check1_1").Str = "□"
            Me.Creator.Cell("**B13_Check1_2").Str = "□"
            Select Case Me.Data.B13.Check1
                Case 1
                    Me.Creator.Cell("**B13_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B13_Check1_2").Str = "■"
            End Select
            ' B13's two groups and B14's two groups each carry four direction flags. B15 has one
            ' such group, and B16 has a text cell instead.
            Select Case Me.Data.B13.Check1_a_E
                Case False
                    Me.Creator.Cell("**B13_Check1_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B13_Check1_a_E").Str = "■"
            End Select
            Select Case Me.Data.B13.Check1_a_W
                Case False
                    Me.Creator.Cell("**B13_Check1_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B13_Check1_a_W").Str = "■"
            End Select
            Select Case Me.Data.B13.Check1_a_S
                Case False
                    Me.Creator.Cell("**B13_Check1_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B13_Check1_a_S").Str = "■"
            End Select
            Select Case Me.Data.B13.Check1_a_N
                Case False
                    Me.Creator.Cell("**B13_Check1_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B13_Check1_a_N").Str = "■"
            End Select
            Me.Creator.Cell("**B13_Check2_1").Str = "□"
            Me.Creator.Cell("**B13_Check2_2").Str = "□"
            Select Case Me.Data.B13.Check2
                Case 1
                    Me.Creator.Cell("**B13_Check2_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B13_Check2_2").Str = "■"
            End Select
            Select Case Me.Data.B13.Check2_a_E
                Case False
                    Me.Creator.Cell("**B13_Check2_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B13_Check2_a_E").Str = "■"
            End Select
            Select Case Me.Data.B13.Check2_a_W
                Case False
                    Me.Creator.Cell("**B13_Check2_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B13_Check2_a_W").Str = "■"
            End Select
            Select Case Me.Data.B13.Check2_a_S
                Case False
                    Me.Creator.Cell("**B13_Check2_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B13_Check2_a_S").Str = "■"
            End Select
            Select Case Me.Data.B13.Check2_a_N
                Case False
                    Me.Creator.Cell("**B13_Check2_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B13_Check2_a_N").Str = "■"
            End Select
            '軒裏
            Me.Creator.Cell("**B14_Check1_1").Str = "□"
            Me.Creator.Cell("**B14_Check1_2").Str = "□"
            Select Case Me.Data.B14.Check1
                Case 1
                    Me.Creator.Cell("**B14_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B14_Check1_2").Str = "■"
            End Select
            Select Case Me.Data.B14.Check1_a_E
                Case False
                    Me.Creator.Cell("**B14_Check1_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B14_Check1_a_E").Str = "■"
            End Select
            Select Case Me.Data.B14.Check1_a_W
                Case False
                    Me.Creator.Cell("**B14_Check1_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B14_Check1_a_W").Str = "■"
            End Select
            Select Case Me.Data.B14.Check1_a_S
                Case False
                    Me.Creator.Cell("**B14_Check1_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B14_Check1_a_S").Str = "■"
            End Select
            Select Case Me.Data.B14.Check1_a_N
                Case False
                    Me.Creator.Cell("**B14_Check1_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B14_Check1_a_N").Str = "■"
            End Select
            Me.Creator.Cell("**B14_Check2_1").Str = "□"
            Me.Creator.Cell("**B14_Check2_2").Str = "□"
            Select Case Me.Data.B14.Check2
                Case 1
                    Me.Creator.Cell("**B14_Check2_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B14_Check2_2").Str = "■"
            End Select
            Select Case Me.Data.B14.Check2_a_E
                Case False
                    Me.Creator.Cell("**B14_Check2_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B14_Check2_a_E").Str = "■"
            End Select
            Select Case Me.Data.B14.Check2_a_W
                Case False
                    Me.Creator.Cell("**B14_Check2_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B14_Check2_a_W").Str = "■"
            End Select
            Select Case Me.Data.B14.Check2_a_S
                Case False
                    Me.Creator.Cell("**B14_Check2_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B14_Check2_a_S").Str = "■"
            End Select
            Select Case Me.Data.B14.Check2_a_N
                Case False
                    Me.Creator.Cell("**B14_Check2_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B14_Check2_a_N").Str = "■"
            End Select
            'バルコニーおよび開口部廻り
            Me.Creator.Cell("**B15_Check1_1").Str = "□"
            Me.Creator.Cell("**B15_Check1_2").Str = "□"
            Select Case Me.Data.B15.Check1
                Case 1
                    Me.Creator.Cell("**B15_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B15_Check1_2").Str = "■"
            End Select
            Select Case Me.Data.B15.Check1_a_E
                Case False
                    Me.Creator.Cell("**B15_Check1_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B15_Check1_a_E").Str = "■"
            End Select
            Select Case Me.Data.B15.Check1_a_W
                Case False
                    Me.Creator.Cell("**B15_Check1_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B15_Check1_a_W").Str = "■"
            End Select
            Select Case Me.Data.B15.Check1_a_S
                Case False
                    Me.Creator.Cell("**B15_Check1_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B15_Check1_a_S").Str = "■"
            End Select
            Select Case Me.Data.B15.Check1_a_N
                Case False
                    Me.Creator.Cell("**B15_Check1_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B15_Check1_a_N").Str = "■"
            End Select
            '内壁
            Me.Creator.Cell("**B16_Check1_1").Str = "□"
            Me.Creator.Cell("**B16_Check1_2").Str = "□"
            Select Case Me.Data.B16.Check1
                Case 1
                    Me.Creator.Cell("**B16_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B16_Check1_2").Str = "■"
            End Select
            Me.Creator.Cell("**B16_Check1_a").Str = Me.Data.B16.Check1_a

            '備考
            Me.Creator.Cell("**Bikou").Str = Me.Data.B13.Bikou & vbCrLf & Me.Data.B14.Bikou & vbCrLf & Me.Data.B15.Bikou & vbCrLf & Me.Data.B16.Bikou


            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Detail sheet for B17 to B19.
    ''' </summary>
    Public Function 第14面() As Boolean

        Dim ret As Boolean = False

        Try
            ' Reads B17 to B19.
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第14面.ToString)
            '小屋組
            Me.Creator.Cell("**B17_Result1").Str = "□"
            Me.Creator.Cell("**B17_Result2").Str = "□"
            Me.Creator.Cell("**B17_Result3").Str = "□"
            Me.Creator.Cell("**B17_Result4").Str = "□"
            Select Case Me.Data.B17.Result
                Case 1
                    Me.Creator.Cell("**B17_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B17_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B17_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B17_Result4").Str = "■"
            End Select
            '天井
            Me.Creator.Cell("**B18_Result1").Str = "□"
            Me.Creator.Cell("**B18_Result2").Str = "□"
            Me.Creator.Cell("**B18_Result3").Str = "□"
            Me.Creator.Cell("**B18_Result4").Str = "□"
            Select Case Me.Data.B18.Result
                Case 1
                    Me.Creator.Cell("**B18_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B18_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B18_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B18_Result4").Str = "■"
            End Select
            '屋根
            Me.Creator.Cell("**B19_Result1").Str = "□"
            Me.Creator.Cell("**B19_Result2").Str = "□"
            Me.Creator.Cell("**B19_Result3").Str = "□"
            Me.Creator.Cell("**B19_Result4").Str = "□"
            Select Case Me.Data.B19.Result
                Case 1
                    Me.Creator.Cell("**B19_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B19_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B19_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B19_Result4").Str = "■"
            End Select
            '小屋組
            Me.Creator.Cell("**B17_Check1_1").Str = "□"
            Me.Creator.Cell("**B17_Check1_2").Str = "□"
            Me.Creator.Cell("**B17_Check1_3").Str = "□"
            ' B17.Check1 has three boxes, while B17.Check2 and the B18 and B19 groups have two.
            Select Case Me.Data.B17.Check1
                Case 1
                    Me.Creator.Cell("**B17_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B17_Check1_2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B17_Check1_3").Str = "■"
            End Select
            Me.Creator.Cell("**B17_Check2_1").Str = "□"
            Me.Creator.Cell("**B17_Check2_2").Str = "□"

            Select Case Me.Data.B17.Check2
                Case 1
                    Me.Creator.Cell("**B17_Check2_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B17_Check2_2").Str = "■"
            End Select
            Me.Creator.Cell("**B17_Check2_a").Str = Me.Data.B17.Check2_a
            '天井
            Me.Creator.Cell("**B18_Check1_1").Str = "□"
            Me.Creator.Cell("**B18_Check1_2").Str = "□"
            Select Case Me.Data.B18.Check1
                Case 1
                    Me.Creator.Cell("**B18_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B18_Check1_2").Str = "■"
            End Select
            Me.Creator.Cell("**B18_Check1_a").Str = Me.Data.B18.Check1_a

            '屋根
            Me.Creator.Cell("**B19_Check1_1").Str = "□"
            Me.Creator.Cell("**B19_Check1_2").Str = "□"
            Select Case Me.Data.B19.Check1
                Case 1
                    Me.Creator.Cell("**B19_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B19_Check1_2").Str = "■"
            End Select
            ' B19's two groups each carry four direction flags, written the same way as on the
            ' other detail sheets.
            Select Case Me.Data.B19.Check1_a_E
                Case False
                    Me.Creator.Cell("**B19_Check1_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B19_Check1_a_E").Str = "■"
            End Select
            '西
            Select Case Me.Data.B19.Check1_a_W
                Case False
                    Me.Creator.Cell("**B19_Check1_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B19_Check1_a_W").Str = "■"
            End Select
            Select Case Me.Data.B19.Check1_a_S
                Case False
                    Me.Creator.Cell("**B19_Check1_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B19_Check1_a_S").Str = "■"
            End Select
            Select Case Me.Data.B19.Check1_a_N
                Case False
                    Me.Creator.Cell("**B19_Check1_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B19_Check1_a_N").Str = "■"
            End Select
            Me.Creator.Cell("**B19_Check2_1").Str = "□"
            Me.Creator.Cell("**B19_Check2_2").Str = "□"
            Select Case Me.Data.B19.Check2
                Case 1
                    Me.Creator.Cell("**B19_Check2_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B19_Check2_2").Str = "■"
            End Select
            Select Case Me.Data.B19.Check2_a_E
                Case False
                    Me.Creator.Cell("**B19_Check2_a_E").Str = "□"
                Case True
                    Me.Creator.Cell("**B19_Check2_a_E").Str = "■"
            End Select
            Select Case Me.Data.B19.Check2_a_W
                Case False
                    Me.Creator.Cell("**B19_Check2_a_W").Str = "□"
                Case True
                    Me.Creator.Cell("**B19_Check2_a_W").Str = "■"
            End Select
            Select Case Me.Data.B19.Check2_a_S
                Case False
                    Me.Creator.Cell("**B19_Check2_a_S").Str = "□"
                Case True
                    Me.Creator.Cell("**B19_Check2_a_S").Str = "■"
            End Select
            Select Case Me.Data.B19.Check2_a_N
                Case False
                    Me.Creator.Cell("**B19_Check2_a_N").Str = "□"
                Case True
                    Me.Creator.Cell("**B19_Check2_a_N").Str = "■"
            End Select
            '備考
            Me.Creator.Cell("**Bikou").Str = Me.Data.B17.Bikou & vbCrLf & Me.Data.B18.Bikou & vbCrLf & Me.Data.B19.Bikou


            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Detail sheet for B20. Each document flag has its own box, and Check4 and Check7 are
    ''' single-choice groups of three.
    ''' </summary>
    Public Function 第15面() As Boolean

        Dim ret As Boolean = False

        Try
            ' Reads only B20.
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第15面.ToString)
            '耐震性に関する書類
            Me.Creator.Cell("**B20_Result1").Str = "□"
            Me.Creator.Cell("**B20_Result2").Str = "□"
            Me.Creator.Cell("**B20_Result3").Str = "□"
            ' Result has three boxes here. A value of 4, which clears the ResultB20 boxes on 第2面,
            ' also leaves all three □ on this sheet.
            Select Case Me.Data.B20.Result
                Case 1
                    Me.Creator.Cell("**B20_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B20_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B20_Result3").Str = "■"
            End Select
            Me.Creator.Cell("**B20_Check1_1").Str = "□"
            Me.Creator.Cell("**B20_Check1_2").Str = "□"
            ' Check1 is also the branch 第2面 uses for its document list. A value of 1 lists the
            ' Check2 documents there, and 2 lists the Check5 documents.
            Select Case Me.Data.B20.Check1
                Case 1
                    Me.Creator.Cell("**B20_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B20_Check1_2").Str = "■"
            End Select
            ' Every document flag is printed here whatever Check1 holds. Flags from the branch not
            ' chosen still show ■ on this sheet, while 第2面 leaves them out of its list.
            Select Case Me.Data.B20.Check2_a
                Case False
                    Me.Creator.Cell("**B20_Check2_a").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check2_a").Str = "■"
            End Select
            Select Case Me.Data.B20.Check2_i
                Case False
                    Me.Creator.Cell("**B20_Check2_i").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check2_i").Str = "■"
            End Select
            Select Case Me.Data.B20.Check2_u
                Case False
                    Me.Creator.Cell("**B20_Check2_u").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check2_u").Str = "■"
            End Select
            Select Case Me.Data.B20.Check2_e
                Case False
                    Me.Creator.Cell("**B20_Check2_e").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check2_e").Str = "■"
            End Select
            Select Case Me.Data.B20.Check2_o
                Case False
                    Me.Creator.Cell("**B20_Check2_o").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check2_o").Str = "■"
            End Select
            ' The Check3 flags appear only on this sheet. 第2面 does not include them in its
            ' document list.
            Select Case Me.Data.B20.Check3_a
                Case False
                    Me.Creator.Cell("**B20_Check3_a").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check3_a").Str = "■"
            End Select
            Select Case Me.Data.B20.Check3_i
                Case False
                    Me.Creator.Cell("**B20_Check3_i").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check3_i").Str = "■"
            End Select
            Select Case Me.Data.B20.Check3_u
                Case False
                    Me.Creator.Cell("**B20_Check3_u").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check3_u").Str = "■"
            End Select
            Select Case Me.Data.B20.Check3_e
                Case False
                    Me.Creator.Cell("**B20_Check3_e").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check3_e").Str = "■"
            End Select
            Select Case Me.Data.B20.Check3_o
                Case False
                    Me.Creator.Cell("**B20_Check3_o").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check3_o").Str = "■"
            End Select
            Me.Creator.Cell("**B20_Check4_1").Str = "□"
            Me.Creator.Cell("**B20_Check4_2").Str = "□"
            Me.Creator.Cell("**B20_Check4_3").Str = "□"
            ' Check4 and Check7 are three-box single choices. For example, 3 marks the third box
            ' and 4 marks none.
            Select Case Me.Data.B20.Check4
                Case 1
                    Me.Creator.Cell("**B20_Check4_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B20_Check4_2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B20_Check4_3").Str = "■"
            End Select
            Select Case Me.Data.B20.Check5_a
                Case False
                    Me.Creator.Cell("**B20_Check5_a").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check5_a").Str = "■"
            End Select
            Select Case Me.Data.B20.Check5_i
                Case False
                    Me.Creator.Cell("**B20_Check5_i").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check5_i").Str = "■"
            End Select
            Select Case Me.Data.B20.Check5_u
                Case False
                    Me.Creator.Cell("**B20_Check5_u").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check5_u").Str = "■"
            End Select
            Select Case Me.Data.B20.Check5_e
                Case False
                    Me.Creator.Cell("**B20_Check5_e").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check5_e").Str = "■"
            End Select
            Select Case Me.Data.B20.Check5_o
                Case False
                    Me.Creator.Cell("**B20_Check5_o").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check5_o").Str = "■"
            End Select
            Select Case Me.Data.B20.Check5_ka
                Case False
                    Me.Creator.Cell("**B20_Check5_ka").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check5_ka").Str = "■"
            End Select
            Select Case Me.Data.B20.Check5_ki
                Case False
                    Me.Creator.Cell("**B20_Check5_ki").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check5_ki").Str = "■"
            End Select
            Select Case Me.Data.B20.Check5_ke
                Case False
                    Me.Creator.Cell("**B20_Check5_ke").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check5_ke").Str = "■"
            End Select
            ' Check6 has four flags, a, i, u and e, written like the document flags.
            Select Case Me.Data.B20.Check6_a
                Case False
                    Me.Creator.Cell("**B20_Check6_a").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check6_a").Str = "■"
            End Select
            Select Case Me.Data.B20.Check6_i
                Case False
                    Me.Creator.Cell("**B20_Check6_i").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check6_i").Str = "■"
            End Select
            Select Case Me.Data.B20.Check6_u
                Case False
                    Me.Creator.Cell("**B20_Check6_u").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check6_u").Str = "■"
            End Select
            Select Case Me.Data.B20.Check6_e
                Case False
                    Me.Creator.Cell("**B20_Check6_e").Str = "□"
                Case True
                    Me.Creator.Cell("**B20_Check6_e").Str = "■"
            End Select
            Me.Creator.Cell("**B20_Check7_1").Str = "□"
            Me.Creator.Cell("**B20_Check7_2").Str = "□"
            Me.Creator.Cell("**B20_Check7_3").Str = "□"
            Select Case Me.Data.B20.Check7
                Case 1
                    Me.Creator.Cell("**B20_Check7_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B20_Check7_2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B20_Check7_3").Str = "■"
            End Select
            Me.Creator.Cell("**Bikou").Str = Me.Data.B20.Bikou


            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Detail sheet for the optional items B22 and B23.
    ''' </summary>
    Public Function 第16面() As Boolean

        Dim ret As Boolean = False

        Try
            ' Reads the optional items B22 and B23.
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第16面.ToString)
            'オプション（給・排気）
            Me.Creator.Cell("**B22_Result1").Str = "□"
            Me.Creator.Cell("**B22_Result2").Str = "□"
            Me.Creator.Cell("**B22_Result3").Str = "□"
            Me.Creator.Cell("**B22_Result4").Str = "□"
            Select Case Me.Data.B22.Result
                Case 1
                    Me.Creator.Cell("**B22_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B22_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B22_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B22_Result4").Str = "■"
            End Select
            'オプション（給・排気）
            Me.Creator.Cell("**B23_Result1").Str = "□"
            Me.Creator.Cell("**B23_Result2").Str = "□"
            Me.Creator.Cell("**B23_Result3").Str = "□"
            Me.Creator.Cell("**B23_Result4").Str = "□"
            Select Case Me.Data.B23.Result
                Case 1
                    Me.Creator.Cell("**B23_Result1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B23_Result2").Str = "■"
                Case 3
                    Me.Creator.Cell("**B23_Result3").Str = "■"
                Case 4
                    Me.Creator.Cell("**B23_Result4").Str = "■"
            End Select
            'オプション（給・排気）
            Me.Creator.Cell("**B22_Check1_1").Str = "□"
            Me.Creator.Cell("**B22_Check1_2").Str = "□"
            ' B22 has five two-box groups, each followed by one _a text.
            Select Case Me.Data.B22.Check1
                Case 1
                    Me.Creator.Cell("**B22_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B22_Check1_2").Str = "■"
            End Select
            Me.Creator.Cell("**B22_Check1_a").Str = Me.Data.B22.Check1_a
            'オプション（給・排気）
            Me.Creator.Cell("**B22_Check2_1").Str = "□"
            Me.Creator.Cell("**B22_Check2_2").Str = "□"
            Select Case Me.Data.B22.Check2
                Case 1
                    Me.Creator.Cell("**B22_Check2_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B22_Check2_2").Str = "■"
            End Select
            Me.Creator.Cell("**B22_Check2_a").Str = Me.Data.B22.Check2_a

            Me.Creator.Cell("**B22_Check3_1").Str = "□"
            Me.Creator.Cell("**B22_Check3_2").Str = "□"
            Select Case Me.Data.B22.Check3
                Case 1
                    Me.Creator.Cell("**B22_Check3_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B22_Check3_2").Str = "■"
            End Select
            Me.Creator.Cell("**B22_Check3_a").Str = Me.Data.B22.Check3_a

            Me.Creator.Cell("**B22_Check4_1").Str = "□"
            Me.Creator.Cell("**B22_Check4_2").Str = "□"
            Select Case Me.Data.B22.Check4
                Case 1
                    Me.Creator.Cell("**B22_Check4_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B22_Check4_2").Str = "■"
            End Select
            Me.Creator.Cell("**B22_Check4_a").Str = Me.Data.B22.Check4_a

            Me.Creator.Cell("**B22_Check5_1").Str = "□"
            Me.Creator.Cell("**B22_Check5_2").Str = "□"
            Select Case Me.Data.B22.Check5
                Case 1
                    Me.Creator.Cell("**B22_Check5_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B22_Check5_2").Str = "■"
            End Select
            Me.Creator.Cell("**B22_Check5_a").Str = Me.Data.B22.Check5_a
            'オプション（給・排気）
            Me.Creator.Cell("**B23_Check1_1").Str = "□"
            Me.Creator.Cell("**B23_Check1_2").Str = "□"
            ' B23's Check1 is followed by two texts and a location, and its Check2 by two texts.
            Select Case Me.Data.B23.Check1
                Case 1
                    Me.Creator.Cell("**B23_Check1_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B23_Check1_2").Str = "■"
            End Select
            Me.Creator.Cell("**B23_Check1_a").Str = Me.Data.B23.Check1_a
            Me.Creator.Cell("**B23_Check1_b").Str = Me.Data.B23.Check1_b
            Me.Creator.Cell("**B23_Check1_loc").Str = Me.Data.B23.Check1_loc
            'オプション（給・排気）
            Me.Creator.Cell("**B23_Check2_1").Str = "□"
            Me.Creator.Cell("**B23_Check2_2").Str = "□"
            Select Case Me.Data.B23.Check2
                Case 1
                    Me.Creator.Cell("**B23_Check2_1").Str = "■"
                Case 2
                    Me.Creator.Cell("**B23_Check2_2").Str = "■"
            End Select
            Me.Creator.Cell("**B23_Check2_a").Str = Me.Data.B23.Check2_a
            Me.Creator.Cell("**B23_Check2_b").Str = Me.Data.B23.Check2_b

            Me.Creator.Cell("**Bikou").Str = Me.Data.B22.Bikou & vbCrLf & Me.Data.B23.Bikou


            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function
#End Region

#Region "写真シート作成"
    ''' <summary>
    ''' Photo cover page. It repeats the fields of 第1面 on sheet 写真シート表紙.
    ''' </summary>
    Public Function 写真シート表紙() As Boolean

        Dim ret As Boolean = False
        Dim tWork As DateTime

        Try
            ' The sheet is selected by name, so the lookup works whether or not 写真シート has already
            ' inserted its copies.
            Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.写真シート表紙.ToString)

            ' Uses the same long date form as 第1面, so the two covers show identical dates.
            If DateTime.TryParse(Me.Data.Info.CreateDate, tWork) Then
                Me.Creator.Cell("**CreateDate").Str = tWork.ToLongDateString()
            Else
                Me.Creator.Cell("**CreateDate").Str = String.Empty
            End If

            If DateTime.TryParse(Me.Data.Info.InspectionDate, tWork) Then
                Me.Creator.Cell("**InspectionDate").Str = tWork.ToLongDateString()
            Else
                Me.Creator.Cell("**InspectionDate").Str = String.Empty
            End If

            ' EXCEL上に出力
            Me.Creator.Cell("**HourFrom").Str = Me.Data.Info.HourFrom
            Me.Creator.Cell("**MinuteFrom").Str = Me.Data.Info.MinuteFrom

            Me.Creator.Cell("**HourTo").Str = Me.Data.Info.HourTo
            Me.Creator.Cell("**MinuteTo").Str = Me.Data.Info.MinuteTo
            Me.Creator.Cell("**Weather").Str = Me.Data.Info.Weather

            Me.Creator.Cell("**TatemonoName").Str = Me.Data.Info.TatemonoName

            Me.Creator.Cell("**TyousaIrainushi").Str = Me.Data.Info.TyousaIrainushi
            Me.Creator.Cell("**TyousaTachiaisya").Str = Me.Data.Info.TyousaTachiaisya

            ret = True
        Catch ex As Exception
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Builds one printed photo sheet per two photos by copying the template sheet 写真シート. Each
    ''' photo block gets its number, item mark, the item's result, a compressed image and two
    ''' comments. The template is deleted at the end.
    ''' </summary>
    Public Function 写真シート() As Boolean
        '        確認事項、劣化等状況（あり・なし）、指摘事項（あり・なし）、その他（備考欄）
        '検査吹き出し 確認事項、劣化等状況（あり・なし）、その他（備考欄）

        Dim cFile As New clsConfig
        Dim ret As Boolean = False

        ' This line runs before the Try. A Nothing TatemonoName, or an exception from loading the
        ' config, therefore leaves this function and Create as an exception instead of returning
        ' False. Photos are looked up under SaveFolder\SAVE\<trimmed building name>\ by their
        ' FileName.
        Dim strSavePath As String = cFile.Load.FolderInfo.SaveFolder & "\SAVE\" & Me.Data.Info.TatemonoName.Trim & "\"
        ' Path of the compressed copy for the current photo, or an empty string when the source
        ' file does not exist.
        Dim thumPath As String = ""

        ' The template sheet is looked up by name, so its index is only used as the source for
        ' copying and as the anchor after which copies are inserted.
        Dim copySheetNo As Integer = Me.Creator.SheetNo2(Report.写真シート.ToString)
        ' Counts photos across all items. The sheet number, the upper or lower block and the
        ' printed photo number are all derived from it.
        Dim photoCount As Integer = 0
        ' The paging test below depends on this value.
        Dim photosPerSheet As Integer = 2
        Dim startRow As Integer = 1
        Dim spacingRow As Integer = 58
        Dim endRow As Integer = startRow + spacingRow
        Dim checkRow As Integer = 0

        ' First row of the current block: 1 for the upper half and 29 for the lower. Every Pos
        ' call in the loop is relative to it.
        Dim setRow As Integer = 0

        ' Both dictionaries use the same label as key. judgArray keeps the item's Result and
        ' photosArray keeps its photos. Dictionary.Add throws on a repeated label, so a new item
        ' needs a label not used above. Otherwise the Catch below shows the message box and this
        ' returns False.
        Dim judgArray As New Dictionary(Of String, Integer)
        Dim photosArray As New Dictionary(Of String, List(Of Photo))

        Try
            ' An item is listed only when its object and photo list exist and the list holds at
            ' least one photo. An item without photos therefore takes no page space and no photo
            ' number.
            If Me.Data.Info IsNot Nothing AndAlso Me.Data.Info.Photos IsNot Nothing AndAlso Me.Data.Info.Photos.Count > 0 Then
                ' 基本情報 has no inspection result of its own, so it is stored with 0, and no result
                ' box is marked for its photos.
                judgArray.Add("基本情報", 0)
                photosArray.Add("基本情報", Me.Data.Info.Photos)
            End If
            If Me.Data.B01 IsNot Nothing AndAlso Me.Data.B01.Photos IsNot Nothing AndAlso Me.Data.B01.Photos.Count > 0 Then
                judgArray.Add("【 １ 】 基礎(構造)", Me.Data.B01.Result)
                photosArray.Add("【 １ 】 基礎(構造)", Me.Data.B01.Photos)
            End If
            If Me.Data.B02 IsNot Nothing AndAlso Me.Data.B02.Photos IsNot Nothing AndAlso Me.Data.B02.Photos.Count > 0 Then
                judgArray.Add("【 ２ 】 土台・床組(構造)", Me.Data.B02.Result)
                photosArray.Add("【 ２ 】 土台・床組(構造)", Me.Data.B02.Photos)
            End If
            If Me.Data.B03 IsNot Nothing AndAlso Me.Data.B03.Photos IsNot Nothing AndAlso Me.Data.B03.Photos.Count > 0 Then
                judgArray.Add("【 ３ 】 床(構造)", Me.Data.B03.Result)
                photosArray.Add("【 ３ 】 床(構造)", Me.Data.B03.Photos)
            End If
            If Me.Data.B04 IsNot Nothing AndAlso Me.Data.B04.Photos IsNot Nothing AndAlso Me.Data.B04.Photos.Count > 0 Then
                judgArray.Add("【 ４ 】 柱及び梁(構造)", Me.Data.B04.Result)
                photosArray.Add("【 ４ 】 柱及び梁(構造)", Me.Data.B04.Photos)
            End If
            If Me.Data.B05 IsNot Nothing AndAlso Me.Data.B05.Photos IsNot Nothing AndAlso Me.Data.B05.Photos.Count > 0 Then
                judgArray.Add("【 ５ 】 外壁及び軒裏(構造)", Me.Data.B05.Result)
                photosArray.Add("【 ５ 】 外壁及び軒裏(構造)", Me.Data.B05.Photos)
            End If
            If Me.Data.B06 IsNot Nothing AndAlso Me.Data.B06.Photos IsNot Nothing AndAlso Me.Data.B06.Photos.Count > 0 Then
                judgArray.Add("【 ６ 】 バルコニー(構造)", Me.Data.B06.Result)
                photosArray.Add("【 ６ 】 バルコニー(構造)", Me.Data.B06.Photos)
            End If
            If Me.Data.B07 IsNot Nothing AndAlso Me.Data.B07.Photos IsNot Nothing AndAlso Me.Data.B07.Photos.Count > 0 Then
                judgArray.Add("【 ７ 】 内壁(構造)", Me.Data.B07.Result)
                photosArray.Add("【 ７ 】 内壁(構造)", Me.Data.B07.Photos)
            End If
            If Me.Data.B08 IsNot Nothing AndAlso Me.Data.B08.Photos IsNot Nothing AndAlso Me.Data.B08.Photos.Count > 0 Then
                judgArray.Add("【 ８ 】 天井(構造)", Me.Data.B08.Result)
                photosArray.Add("【 ８ 】 天井(構造)", Me.Data.B08.Photos)
            End If
            If Me.Data.B09 IsNot Nothing AndAlso Me.Data.B09.Photos IsNot Nothing AndAlso Me.Data.B09.Photos.Count > 0 Then
                judgArray.Add("【 ９ 】 小屋組(下屋部分を含む)(構造)", Me.Data.B09.Result)
                photosArray.Add("【 ９ 】 小屋組(下屋部分を含む)(構造)", Me.Data.B09.Photos)
            End If
            If Me.Data.B10 IsNot Nothing AndAlso Me.Data.B10.Photos IsNot Nothing AndAlso Me.Data.B10.Photos.Count > 0 Then
                judgArray.Add("【１０】 蟻害(構造)", Me.Data.B10.Result)
                photosArray.Add("【１０】 蟻害(構造)", Me.Data.B10.Photos)
            End If
            ' Adding B24 at this point moves the labels of B11 to B19 up by one, so B11 carries
            ' 【１２】 and B19 carries 【２０】.
            If Me.Data.B24 IsNot Nothing AndAlso Me.Data.B24.Photos IsNot Nothing AndAlso Me.Data.B24.Photos.Count > 0 Then
                judgArray.Add("【１１】 腐朽等(構造)", Me.Data.B24.Result)
                photosArray.Add("【１１】 腐朽等(構造)", Me.Data.B24.Photos)
            End If
            If Me.Data.B11 IsNot Nothing AndAlso Me.Data.B11.Photos IsNot Nothing AndAlso Me.Data.B11.Photos.Count > 0 Then
                judgArray.Add("【１２】 鉄筋探査(構造)", Me.Data.B11.Result)
                photosArray.Add("【１２】 鉄筋探査(構造)", Me.Data.B11.Photos)
            End If
            If Me.Data.B12 IsNot Nothing AndAlso Me.Data.B12.Photos IsNot Nothing AndAlso Me.Data.B12.Photos.Count > 0 Then
                judgArray.Add("【１３】 コンクリート圧縮強度(構造)", Me.Data.B12.Result)
                photosArray.Add("【１３】 コンクリート圧縮強度(構造)", Me.Data.B12.Photos)
            End If
            If Me.Data.B13 IsNot Nothing AndAlso Me.Data.B13.Photos IsNot Nothing AndAlso Me.Data.B13.Photos.Count > 0 Then
                judgArray.Add("【１４】 外壁(雨水)", Me.Data.B13.Result)
                photosArray.Add("【１４】 外壁(雨水)", Me.Data.B13.Photos)
            End If
            If Me.Data.B14 IsNot Nothing AndAlso Me.Data.B14.Photos IsNot Nothing AndAlso Me.Data.B14.Photos.Count > 0 Then
                judgArray.Add("【１５】 軒裏(雨水)", Me.Data.B14.Result)
                photosArray.Add("【１５】 軒裏(雨水)", Me.Data.B14.Photos)
            End If
            If Me.Data.B15 IsNot Nothing AndAlso Me.Data.B15.Photos IsNot Nothing AndAlso Me.Data.B15.Photos.Count > 0 Then
                judgArray.Add("【１６】 バルコニー(及び共用廊下)(雨水)", Me.Data.B15.Result)
                photosArray.Add("【１６】 バルコニー(及び共用廊下)(雨水)", Me.Data.B15.Photos)
            End If
            If Me.Data.B16 IsNot Nothing AndAlso Me.Data.B16.Photos IsNot Nothing AndAlso Me.Data.B16.Photos.Count > 0 Then
                judgArray.Add("【１７】 内壁(雨水)", Me.Data.B16.Result)
                photosArray.Add("【１７】 内壁(雨水)", Me.Data.B16.Photos)
            End If
            If Me.Data.B17 IsNot Nothing AndAlso Me.Data.B17.Photos IsNot Nothing AndAlso Me.Data.B17.Photos.Count > 0 Then
                judgArray.Add("【１８】 天井(雨水)", Me.Data.B17.Result)
                photosArray.Add("【１８】 天井(雨水)", Me.Data.B17.Photos)
            End If
            If Me.Data.B18 IsNot Nothing AndAlso Me.Data.B18.Photos IsNot Nothing AndAlso Me.Data.B18.Photos.Count > 0 Then
                judgArray.Add("【１９】 小屋組(雨水)", Me.Data.B18.Result)
                photosArray.Add("【１９】 小屋組(雨水)", Me.Data.B18.Photos)
            End If
            If Me.Data.B19 IsNot Nothing AndAlso Me.Data.B19.Photos IsNot Nothing AndAlso Me.Data.B19.Photos.Count > 0 Then
                judgArray.Add("【２０】 屋根(雨水)", Me.Data.B19.Result)
                photosArray.Add("【２０】 屋根(雨水)", Me.Data.B19.Photos)
            End If
            ' No B21 is read. B20 takes label 【２１】, and from B22 on the label number matches the B
            ' code.
            If Me.Data.B20 IsNot Nothing AndAlso Me.Data.B20.Photos IsNot Nothing AndAlso Me.Data.B20.Photos.Count > 0 Then
                judgArray.Add("【２１】 耐震性に関する書類の確認", Me.Data.B20.Result)
                photosArray.Add("【２１】 耐震性に関する書類の確認", Me.Data.B20.Photos)
            End If
            ' The B22 label is matched again in the loop below, where each photo's own Check picks
            ' its checklist row.
            If Me.Data.B22 IsNot Nothing AndAlso Me.Data.B22.Photos IsNot Nothing AndAlso Me.Data.B22.Photos.Count > 0 Then
                judgArray.Add("【２２】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】", Me.Data.B22.Result)
                photosArray.Add("【２２】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】", Me.Data.B22.Photos)
            End If
            If Me.Data.B23 IsNot Nothing AndAlso Me.Data.B23.Photos IsNot Nothing AndAlso Me.Data.B23.Photos.Count > 0 Then
                judgArray.Add("【２３】 オプション給排水設備・電気設備・ガス設備", Me.Data.B23.Result)
                photosArray.Add("【２３】 オプション給排水設備・電気設備・ガス設備", Me.Data.B23.Photos)
            End If


            ' newPage starts at the template's index and is raised before each copy, so the first
            ' copy lands at copySheetNo + 1.
            Dim newPage As Integer = copySheetNo
            'コピーするシートを探す


            If photosArray.Count > 0 Then
                ' Photos are placed in the enumeration order of photosArray and, within an item,
                ' in list order. That order decides the numbering and the pairing of photos on
                ' each sheet.
                For Each kvp As KeyValuePair(Of String, List(Of Photo)) In photosArray
                    ' FileName is appended to strSavePath, so it has to name the file inside the
                    ' building folder. Each Photo's Check, DataComment and InputComment are also
                    ' read below.
                    For Each item As Photo In kvp.Value
                        photoCount = photoCount + 1
                        ' Two photos share one printed sheet. Odd counts (1, 3, 5, ...) open a new
                        ' copy and use the upper block; even counts use the lower
                        ' block of the same copy. For example, photo 1 goes to 写真シート1 at row 1,
                        ' photo 2 to 写真シート1 at row 29, and photo 3 to 写真シート2 at row 1.
                        If photoCount Mod photosPerSheet = 1 Then
                            ' newPage is not reset per item, so an item's first photo can share a
                            ' sheet with the previous item's last photo. For example, 基本情報 with
                            ' one photo and B01 with two put B01's first photo in the lower block
                            ' of 写真シート1 and its second in the upper block of 写真シート2.
                            newPage += 1
                            ' Each copy is inserted right after the previous one and named 写真シート
                            ' plus a running number that starts at 1. That number is newPage minus
                            ' copySheetNo. The names never collide with the template's own name,
                            ' 写真シート, so the template can still be found and deleted after the
                            ' loop.
                            Me.Creator.CopySheet(copySheetNo, newPage, "写真シート" & (newPage - copySheetNo).ToString)
                            '改ページシートにする場合の行数
                            setRow = 1
                        Else
                            ' The lower block begins 28 rows below the upper one. All offsets
                            ' below are added to setRow, so one set of offsets serves both halves.
                            setRow = 29
                        End If
                        ' The sheet is selected by name for every photo, because CopySheet inserts
                        ' sheets and shifts indexes. Even photos return to the copy made for the
                        ' odd photo just before them.
                        Me.Creator.SheetNo = Me.Creator.SheetNo2("写真シート" & (newPage - copySheetNo).ToString)
                        ' The running photo number counts across all items in loop order. It is
                        ' not reset per item, so it also fixes which sheet and half each photo
                        ' lands on.
                        Me.Creator.Pos(36, setRow + 2).Value = photoCount
                        ' Assigned in both branches of the File.Exists test below before AddImage
                        ' reads it.
                        Dim imgsrc As Bitmap
                        ' These labels must match the keys added above character for character,
                        ' including the full-width digits, brackets and spaces. A label with no
                        ' matching Case gets no item mark, although its photo, number and result
                        ' are still written.
                        Select Case kvp.Key
                            Case "基本情報"
                                ' Column 3 holds the checklist of items. Each item has a fixed row
                                ' offset from setRow, from +2 for 基本情報 down to +27 for 【２３】.
                                Me.Creator.Pos(3, setRow + 2).Value = "■"
                            Case "【 １ 】 基礎(構造)"
                                ' For example, a B01 photo in the lower block marks column 3, row
                                ' 33, which is 29 plus 4.
                                Me.Creator.Pos(3, setRow + 4).Value = "■"
                            Case "【 ２ 】 土台・床組(構造)"
                                Me.Creator.Pos(3, setRow + 5).Value = "■"
                            Case "【 ３ 】 床(構造)"
                                Me.Creator.Pos(3, setRow + 6).Value = "■"
                            Case "【 ４ 】 柱及び梁(構造)"
                                Me.Creator.Pos(3, setRow + 7).Value = "■"
                            Case "【 ５ 】 外壁及び軒裏(構造)"
                                Me.Creator.Pos(3, setRow + 8).Value = "■"
                            Case "【 ６ 】 バルコニー(構造)"
                                Me.Creator.Pos(3, setRow + 9).Value = "■"
                            Case "【 ７ 】 内壁(構造)"
                                Me.Creator.Pos(3, setRow + 10).Value = "■"
                            Case "【 ８ 】 天井(構造)"
                                Me.Creator.Pos(3, setRow + 11).Value = "■"
                            Case "【 ９ 】 小屋組(下屋部分を含む)(構造)"
                                Me.Creator.Pos(3, setRow + 12).Value = "■"
                            Case "【１０】 蟻害(構造)"
                                Me.Creator.Pos(3, setRow + 13).Value = "■"
                            Case "【１１】 腐朽等(構造)"
                                Me.Creator.Pos(3, setRow + 14).Value = "■"
                            Case "【１２】 鉄筋探査(構造)"
                                Me.Creator.Pos(3, setRow + 15).Value = "■"
                            Case "【１３】 コンクリート圧縮強度(構造)"
                                Me.Creator.Pos(3, setRow + 16).Value = "■"
                            Case "【１４】 外壁(雨水)"
                                Me.Creator.Pos(3, setRow + 17).Value = "■"
                            Case "【１５】 軒裏(雨水)"
                                Me.Creator.Pos(3, setRow + 18).Value = "■"
                            Case "【１６】 バルコニー(及び共用廊下)(雨水)"
                                Me.Creator.Pos(3, setRow + 19).Value = "■"
                            Case "【１７】 内壁(雨水)"
                                Me.Creator.Pos(3, setRow + 20).Value = "■"
                            Case "【１８】 天井(雨水)"
                                Me.Creator.Pos(3, setRow + 21).Value = "■"
                            Case "【１９】 小屋組(雨水)"
                                Me.Creator.Pos(3, setRow + 22).Value = "■"
                            Case "【２０】 屋根(雨水)"
                                Me.Creator.Pos(3, setRow + 23).Value = "■"
                            Case "【２２】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】"
                                ' Item 【２２】 spreads over three checklist rows, and the row comes
                                ' from each photo's own Check value. Values 1 and 2 mark
                                ' setRow+24, 3 and 4 mark setRow+25, and 5 marks setRow+26. Any
                                ' other value marks no row.
                                Select Case item.Check
                                    Case 1, 2
                                        ' In the upper block, Check 2 marks row 25 and Check 5
                                        ' marks row 27. Photos of the same item can therefore mark
                                        ' different rows.
                                        Me.Creator.Pos(3, setRow + 24).Value = "■"
                                    Case 3, 4
                                        Me.Creator.Pos(3, setRow + 25).Value = "■"
                                    Case 5
                                        Me.Creator.Pos(3, setRow + 26).Value = "■"
                                End Select
                            Case "【２３】 オプション給排水設備・電気設備・ガス設備"
                                ' 【２３】 uses the largest offset, 27, so in the lower block it marks
                                ' row 56.
                                Me.Creator.Pos(3, setRow + 27).Value = "■"
                            ' 【２１】, the B20 label, has no Case here, so B20 photos get no
                            ' checklist mark.
                            Case Else
                        End Select

                        'Check=0 確認事項
                        '     1 指摘事項あり 劣化状況なし
                        '     2 指摘事項なし 劣化状況あり
                        '     3 指摘事項あり 劣化状況あり
                        '     4 指摘事項なし 劣化状況なし
                        '     5 要再調査

                        Select Case judgArray(kvp.Key)
                            ' The result comes from the item as a whole (judgArray), not from the
                            ' photo, so every photo of one item shows the same box. Values 1 to 4
                            ' map to columns 18, 21, 24 and 32 on the block's first row. 0, which
                            ' is what 基本情報 carries, and any other value leave all four boxes
                            ' empty.
                            Case 1
                                ' Looked up by the same key as the photo list. Both dictionaries
                                ' are filled together, so the key is always present.
                                Me.Creator.Pos(18, setRow).Value = "■"
                            Case 2
                                ' For example, a lower-block photo of an item with Result 2 gets ■
                                ' at column 21, row 29.
                                Me.Creator.Pos(21, setRow).Value = "■"
                            Case 3
                                Me.Creator.Pos(24, setRow).Value = "■"
                            Case 4
                                Me.Creator.Pos(32, setRow).Value = "■"
                            Case Else
                        End Select

                        '        写真（画像）
                        thumPath = PhotoWeightSaving(strSavePath & item.FileName)
                        ' An empty or missing thumbnail path falls through to the placeholder. An
                        ' unreadable file at an existing path still throws and ends the whole
                        ' photo step.
                        If System.IO.File.Exists(thumPath) Then
                            ' Loading from an in-memory copy of the bytes keeps the thumbnail file
                            ' unlocked while the workbook holds the image.
                            imgsrc = New Bitmap(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(thumPath)))
                        Else
                            ' The resource placeholder keeps the layout and numbering intact when
                            ' a photo file is missing.
                            imgsrc = My.Resources.noimage
                        End If

                        ' The image is fitted to the area from column 14, row setRow+5, to column
                        ' 37, row setRow+22. That area lies inside one half-page block, so photos
                        ' of the two blocks do not overlap.
                        Me.Creator.Pos(14, setRow + 5, 37, setRow + 22).Drawing.AddImage(imgsrc)
                        ' The two comments share row setRow+24, with DataComment at column 15 and
                        ' InputComment at column 30. That row is below the image area.
                        Me.Creator.Pos(15, setRow + 24).Value = item.DataComment
                        Me.Creator.Pos(30, setRow + 24).Value = item.InputComment

                    Next item
                Next kvp
                ' The template is removed only after all copies exist, because every copy is made
                ' from it. When no item has photos this line is not reached, and the unfilled
                ' template stays in the book. If an exception is thrown inside the loop, the
                ' copies made so far stay and the template is not deleted.
                Me.Creator.DeleteSheet(copySheetNo, 1)
            End If

            ' Also reached when no item has photos, so a report without photos still counts as
            ' success.
            ret = True
        Catch ex As Exception
            ' MsgBox blocks until the user closes it, so Create does not reach its last line
            ' before that.
            Dim s As String = "写真台帳作成中に例外が発生しました。" & vbCrLf
            s &= ex.Message
            ' Unlike the other sheet functions, this one reports its failure to the user here. It
            ' still returns False, so Create also ends up False.
            MsgBox(s, MsgBoxStyle.SystemModal)
            ret = False
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Writes a quality-20 JPEG copy of the photo beside the original and returns its path. It
    ''' returns an empty string when the source file does not exist. The source format does not
    ''' matter, since the output is always JPEG.
    ''' </summary>
    Private Function PhotoWeightSaving(pPath As String) As String

        Dim Ret As String = String.Empty

        Dim img As Bitmap
        Dim outPath As String = String.Empty
        Dim fName As String = String.Empty

        ' A missing photo is not an error here, and the caller substitutes a placeholder.
        If Not System.IO.File.Exists(pPath) Then
            Ret = String.Empty
            Return Ret
        End If

        ' The source is read fully into memory before decoding, so it is not held open while the
        ' thumbnail is written beside it.
        img = New Bitmap(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(pPath)))
        outPath = System.IO.Path.GetDirectoryName(pPath)
        ' The output is named thum_ plus the original file name in the same folder. For example,
        ' photo1.png becomes thum_photo1.png, which holds JPEG data under the original extension.
        fName = System.IO.Path.GetFileName(pPath)

        'EncoderParameterを保持するEncoderParametersオブジェクトを作成
        '品質(Quality)を設定
        '品質を0～100で指定する
        Dim myQuality As Long = 20
        ' 20 on the 0 to 100 scale trades picture quality for a small workbook. Raising it makes
        ' every photo page heavier.
        Dim myEncoder As System.Drawing.Imaging.Encoder =
            System.Drawing.Imaging.Encoder.Quality
        'EncoderParameterオブジェクトを作成
        Dim myEncoderParameter As System.Drawing.Imaging.EncoderParameter =
            New System.Drawing.Imaging.EncoderParameter(myEncoder, myQuality)
        '品質を指定するEncoderParameterをセット
        Dim myEncoderParameters As System.Drawing.Imaging.EncoderParameters =
            New System.Drawing.Imaging.EncoderParameters(1)
        ' Only one encoder parameter is set, the quality. Everything else takes the encoder's
        ' defaults.
        myEncoderParameters.Param(0) = myEncoderParameter
        'ImageCodecInfoを取得
        Dim myImageCodecInfo As System.Drawing.Imaging.ImageCodecInfo = Nothing
        ' GetImageEncoders returns the encoders GDI+ has available, and the loop below searches
        ' them in that order.
        Dim myImageCodecInfos As System.Drawing.Imaging.ImageCodecInfo() =
            System.Drawing.Imaging.ImageCodecInfo.GetImageEncoders()
        Dim myImageCodecInfo2 As System.Drawing.Imaging.ImageCodecInfo
        ' Encoders are compared by FormatID, the GUID of the image format, so the match does not
        ' depend on an encoder's name or MIME type.
        For Each myImageCodecInfo2 In myImageCodecInfos
            ' The first encoder whose format is JPEG is used, whatever the source file type.
            If (myImageCodecInfo2.FormatID = System.Drawing.Imaging.ImageFormat.Jpeg.Guid) Then
                myImageCodecInfo = myImageCodecInfo2
                Exit For
            End If
        Next myImageCodecInfo2
        '各指定で保存
        Ret = outPath & "\thum_" & fName
        ' If no JPEG encoder were found, myImageCodecInfo would stay Nothing. That failure
        ' surfaces here as an exception, which reaches the Try in 写真シート.
        ' Written through a FileStream: GDI+ itself maps no \ separators under Mono.
        Using fs As New System.IO.FileStream(Ret, System.IO.FileMode.Create)
            ' FileMode.Create overwrites an existing thumbnail of the same name. Running the photo
            ' step again therefore replaces earlier thumbnails instead of failing.
            img.Save(fs, myImageCodecInfo, myEncoderParameters)
        End Using

        ' The caller checks this path with File.Exists before loading it, so the empty string
        ' returned for an absent source leads to the placeholder image.
        Return Ret
    End Function
#End Region
End Class
