' Fills a multi-sheet inspection report workbook from one Inspection object, writing through an
' ExcelCreator Creator that the caller has already opened on a template. Create calls one method
' per sheet in a fixed order. Each method first makes its sheet current by looking up the name of
' a Report member, then writes check marks (■ or □) and text into cells found by template markers
' such as "**CreateDate". The summary sheets work out an overall judgment from the item results,
' and the detail sheets mirror each item's answers box by box. The photo routine copies a template
' page for every two selected photos and places shrunken JPEG copies into an upper and a lower
' frame. Each sheet method turns an exception raised inside its Try block into a False result
' instead of letting it reach the caller.
Imports AdvanceSoftware.ExcelCreator.Shared

''' <summary>
''' Holds the Creator and the inspection data that every sheet method reads. Every method reassigns
''' Creator.SheetNo before it writes, so the sheet that was current before a call is not kept
''' afterwards. The methods do not depend on each other's cell writes; what links them is the single
''' Creator and the order Create calls them in.
''' </summary>
Public Class clsExcelTypeA

	'=======================================================================
	'　共通項目
	'=======================================================================
#Region "参照項目"

	'　参照項目
#Region "寸法＆セルポインタ"
	''' <summary>
	''' Top-left of the upper photo frame. Column 14 and row 6 are the same corner that 写真シート passes
	''' to AddImage for the upper slot, where lytop is 1 and the frame starts at lytop + 5 = 6. The
	''' shape of the Pos calls there (column first, row second) lines up with these Col and Row
	''' pairs.
	''' </summary>
	Dim iUpperCol = 14	'１つ目の写真枠の開始カラム位置
	Dim iUpperRow = 6	'１つ目の写真枠の開始行位置
	''' <summary>
	''' Lower frame: row 34 is lytop 29 plus the same offset of 5, and the column stays at 14
	''' because both frames share one horizontal placement. Moving a frame in the template means
	''' changing these values and the literal offsets in the photo loop together.
	''' </summary>
	Dim iLowerCol = 14	'２つ目の写真枠の開始カラム位置
	Dim iLowerRow = 34	'２つ目の写真枠の開始行位置

	'　結果記入列（Ａ、ナ、フ、Ｂ）
	Dim iResultAriCol = 18	'Ａの場合の結果記入位置
	''' <summary>
	''' With the Ａ column above, these four columns are the same numbers, 18, 21, 24 and 32, that
	''' 写真シート uses as literals to place the ■ for item results 1, 2, 3 and 4 on a photo slot. Moving
	''' a result box in the template therefore means updating both places.
	''' </summary>
	Dim iResultNasiCol = 21	'ナの場合の結果記入位置
	Dim iResultFukaCol = 24	'－の場合の結果記入位置
	Dim iResultBuiCol = 32	'Ｂの場合の結果記入位置

	'　結果記入行（上段用、下段用）
	Dim iUpperResultRow = 1	'上段用
	''' <summary>
	''' Rows 1 and 29 are exactly the values 写真シート gives lytop for the upper and lower photo slot,
	''' and the result mark is written on that top row of the slot, with no offset added.
	''' </summary>
	Dim iLowerResultRow = 29	'下段用

	'　備考記入場所（上段用、下段用）列と行
	Dim iUpperBikouCol = 15	'備考の記入開始列（上段用）
	''' <summary>
	''' Comment rows follow the photo loop's offset of 24 from the slot top: 1 + 24 = 25 for the
	''' upper slot and 29 + 24 = 53 for the lower. Column 15 matches the column where each photo's
	''' DataComment is written.
	''' </summary>
	Dim iUpperBikouRow = 25	'備考の記入開始行（上段用）
	Dim iLowerBikouCol = 15	'備考の記入開始列（下段用）
	Dim iLowerBikouRow = 53	'備考の記入開始行（下段用）
#End Region

#Region "コメント"
	'　クラスプロパティ（ジェネレータ）
	'　Creator＝ExcelCreatorクラス
#End Region

	''' <summary>
	''' 帳票種類
	''' </summary>
	''' <remarks>シート名、順序に必要</remarks>
	Enum Report
		重要事項説明用
		第1面
		第2面
		第3面
		第4面
		第5面
		第6面
		第7面
		第8面
		第9面
		第10面
		第11面
		第12面
		第13面
		第14面
		第15面
		第16面
		写真シート表紙
		写真シート
	End Enum



	'　クラスプロパティ（ジェネレータ）
	Friend WithEvents Creator As AdvanceSoftware.ExcelCreator.Creator

	'=======================================================================
	'　プライベート変数
	'=======================================================================
	Private FilePath As String
	''' <summary>
	''' The inspection record that every sheet method reads. Its Info part feeds the header fields
	''' and the photo base folder. Each item part (A01, A04_1, A17 and so on) carries a Result,
	''' Check values, free-text fields, Bikou remarks and a Photos list.
	''' </summary>
	Private Data As Inspection

#End Region

	''' <summary>
	''' Construction without arguments is private, so every instance gets a Creator and data through
	''' the constructor below. Without them each sheet method would fail at its first Creator access
	''' and return False.
	''' </summary>
	Private Sub New()
	End Sub

	''' <summary>
	''' Stores references only. The Creator must already hold the template workbook, because the
	''' sheet methods find sheets by name and never open, save or close a file. The parameter is
	''' never reassigned here, so passing it ByRef changes nothing on the caller's side, and the
	''' caller keeps ownership of the Creator.
	''' </summary>
	Sub New(ByRef pCreator As AdvanceSoftware.ExcelCreator.Creator, pFilePath As String, pData As Inspection)
		Me.Creator = pCreator
		Me.FilePath = pFilePath
		Me.Data = pData
	End Sub


	''' <summary>
	'''　全帳票
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function Create() As Boolean

		' Starts True so that the combined result stays True only while every sheet method keeps
		' succeeding.
		Dim RetValue = True

		' The And operator, unlike AndAlso, evaluates both sides. Every sheet method therefore
		' still runs after an earlier one has returned False: one failing sheet marks the whole
		' run as failed without skipping the sheets after it.
		RetValue = RetValue And 重要事項説明用()
		RetValue = RetValue And 第1面()
		RetValue = RetValue And 第2面()
		RetValue = RetValue And 第3面()
		RetValue = RetValue And 第4面()
		RetValue = RetValue And 第5面()
		RetValue = RetValue And 第6面()
		RetValue = RetValue And 第7面()
		RetValue = RetValue And 第8面()
		RetValue = RetValue And 第9面()
		RetValue = RetValue And 第10面()
		RetValue = RetValue And 第11面()
		RetValue = RetValue And 第12面()
		RetValue = RetValue And 第13面()
		RetValue = RetValue And 第14面()
		RetValue = RetValue And 第15面()
		RetValue = RetValue And 第16面()
		' The photo sheets come last. 写真シート inserts copies of its template and then deletes the
		' template, which shifts sheet positions. By then every earlier method has already found
		' its sheet by name and finished writing, so the shift cannot misdirect them.
		RetValue = RetValue And 写真シート表紙()
		RetValue = RetValue And 写真シート()

		' The photo routine leaves the last photo page current; this makes the first sheet current
		' again for whatever the caller does next, such as saving.
		Me.Creator.SheetNo = 0

		' True only when all nineteen calls above returned True.
		Return RetValue

	End Function

	''' <summary>
	'''　重要事項説明用
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 重要事項説明用() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False

		Try
			' Every sheet is found by the text of a Report member. The enum names must therefore
			' match the template's sheet names exactly, and renaming either side breaks the lookup
			' for that sheet alone.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.重要事項説明用.ToString)

			' Set to True by any item on this sheet whose result is 1, including the merged wall
			' result. After the last item it chooses which of the two overall judgment boxes gets
			' the ■.
			Dim bResult1Found As Boolean = False
			Dim value1 As Date
			Dim ValueStr = String.Empty
			' Holds the merged result of A04_1 and A04_2, which share one row on this sheet.
			Dim MixResult As Integer = 0

			'1》報告日
			If (Date.TryParse(Me.Data.Info.CreateDate, value1)) Then
				' Built from numeric parts, so the month and day are not zero-padded (month 3, day
				' 5 gives …年3月5日), and the layout does not depend on the current culture. The
				' inspection date below uses ToLongDateString instead and does follow the culture.
				Me.Creator.Cell("**CreateDate").Str = value1.Year & "年" & value1.Month & "月" & value1.Day & "日"
			Else
				' An empty or unparsable CreateDate blanks the cell instead of leaving whatever
				' the template cell held.
				Me.Creator.Cell("**CreateDate").Str = ""
			End If
			'2》建物名称
			Me.Creator.Cell("**TatemonoName").Str = Me.Data.Info.TatemonoName
			'3》所在地
			Me.Creator.Cell("**Location").Str = Me.Data.Info.Location

			' A two-way choice written as a pair of boxes. Every case writes both cells, so the
			' result never depends on the template's initial content. Any value other than 1 or 2,
			' including 0 for no answer, leaves both boxes empty.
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

			'4》マンション名
			Me.Creator.Cell("**MansionName").Str = Me.Data.Info.MansionName
			'5》室番号
			Me.Creator.Cell("**RoomNo").Str = Me.Data.Info.RoomNo

			' The three-way version of the same pattern: exactly one box is ticked for 1, 2 or 3,
			' and every other value clears all three.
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

			'6》地上階層
			Me.Creator.Cell("**GroundFloor").Str = Me.Data.Info.GroundFloor
			'7》地下階層
			Me.Creator.Cell("**BasementFloor").Str = Me.Data.Info.BasementFloor
			'8》床面積
			Me.Creator.Cell("**FloorSpace").Str = Me.Data.Info.FloorSpace


			'9》検査日
			If (Date.TryParse(Me.Data.Info.InspectionDate, value1)) Then
				' ToLongDateString follows the current thread culture, so the written form of the
				' inspection date differs between machines with different regional settings,
				' unlike the report date above.
				Me.Creator.Cell("**InspectionDate").Str = value1.ToLongDateString
			Else
				Me.Creator.Cell("**InspectionDate").Str = String.Empty
			End If

			' Unlike the other selectors, this one can tick two boxes. Value 2 ticks box 2 alone,
			' while values 3 and 4 tick box 2 together with box 3 or box 4. Example: BuildingType
			' 4 gives □ ■ □ ■. Value 1 ticks box 1 only, and anything else clears all four.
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

			' This is the item-result pattern used for every item row that follows. A result of 1,
			' 2 or 3 ticks one of three boxes, and only 1 sets bResult1Found. Any other value,
			' including 4 and 0, clears all three boxes and calls clsExcel.LineStyleDoubleAdd on
			' the item's "_DL" marker cell, passing the string "65".
			Select Case Me.Data.A01.Result
				Case 1
					Me.Creator.Cell("**ResultA01_1").Str = "■"
					Me.Creator.Cell("**ResultA01_2").Str = "□"
					Me.Creator.Cell("**ResultA01_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA01_1").Str = "□"
					Me.Creator.Cell("**ResultA01_2").Str = "■"
					Me.Creator.Cell("**ResultA01_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA01_1").Str = "□"
					Me.Creator.Cell("**ResultA01_2").Str = "□"
					Me.Creator.Cell("**ResultA01_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA01_1").Str = "□"
					Me.Creator.Cell("**ResultA01_2").Str = "□"
					Me.Creator.Cell("**ResultA01_3").Str = "□"
					' Reached only through Case Else, so an item with a result of 1 to 3 never
					' gets this line style from this method.
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA01_DL", CStr(65))
			End Select

			' A02 and A03 follow the A01 rules exactly, each with its own marker names, and each
			' can set bResult1Found.
			Select Case Me.Data.A02.Result
				Case 1
					Me.Creator.Cell("**ResultA02_1").Str = "■"
					Me.Creator.Cell("**ResultA02_2").Str = "□"
					Me.Creator.Cell("**ResultA02_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA02_1").Str = "□"
					Me.Creator.Cell("**ResultA02_2").Str = "■"
					Me.Creator.Cell("**ResultA02_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA02_1").Str = "□"
					Me.Creator.Cell("**ResultA02_2").Str = "□"
					Me.Creator.Cell("**ResultA02_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA02_1").Str = "□"
					Me.Creator.Cell("**ResultA02_2").Str = "□"
					Me.Creator.Cell("**ResultA02_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA02_DL", CStr(65))
			End Select

			Select Case Me.Data.A03.Result
				Case 1
					Me.Creator.Cell("**ResultA03_1").Str = "■"
					Me.Creator.Cell("**ResultA03_2").Str = "□"
					Me.Creator.Cell("**ResultA03_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA03_1").Str = "□"
					Me.Creator.Cell("**ResultA03_2").Str = "■"
					Me.Creator.Cell("**ResultA03_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA03_1").Str = "□"
					Me.Creator.Cell("**ResultA03_2").Str = "□"
					Me.Creator.Cell("**ResultA03_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA03_1").Str = "□"
					Me.Creator.Cell("**ResultA03_2").Str = "□"
					Me.Creator.Cell("**ResultA03_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA03_DL", CStr(65))
			End Select

			'A04_1と2で３つのステータスを抜き出す
			If Me.Data.A04_1.Result = 1 Or Me.Data.A04_2.Result = 1 Then
				' The priority order is 1 over 2 over 3, checked across both wall parts. A04_1 = 2
				' with A04_2 = 1 gives 1, and A04_1 = 3 with A04_2 = 2 gives 2. Only when neither
				' part holds 1, 2 or 3 (both 4, for instance) does MixResult fall to 0 and reach
				' the Case Else below.
				MixResult = 1
			ElseIf Me.Data.A04_1.Result = 2 Or Me.Data.A04_2.Result = 2 Then
				MixResult = 2
			ElseIf Me.Data.A04_1.Result = 3 Or Me.Data.A04_2.Result = 3 Then
				MixResult = 3
			Else
				MixResult = 0
			End If

			' Applies the same three-box rule to the merged value, so a result of 1 in either wall
			' part counts toward the overall judgment.
			Select Case MixResult
				Case 1
					Me.Creator.Cell("**ResultA04_1").Str = "■"
					Me.Creator.Cell("**ResultA04_2").Str = "□"
					Me.Creator.Cell("**ResultA04_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA04_1").Str = "□"
					Me.Creator.Cell("**ResultA04_2").Str = "■"
					Me.Creator.Cell("**ResultA04_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA04_1").Str = "□"
					Me.Creator.Cell("**ResultA04_2").Str = "□"
					Me.Creator.Cell("**ResultA04_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA04_1").Str = "□"
					Me.Creator.Cell("**ResultA04_2").Str = "□"
					Me.Creator.Cell("**ResultA04_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA04_DL", CStr(65))
			End Select

			Select Case Me.Data.A05.Result
				Case 1
					Me.Creator.Cell("**ResultA05_1").Str = "■"
					Me.Creator.Cell("**ResultA05_2").Str = "□"
					Me.Creator.Cell("**ResultA05_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA05_1").Str = "□"
					Me.Creator.Cell("**ResultA05_2").Str = "■"
					Me.Creator.Cell("**ResultA05_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA05_1").Str = "□"
					Me.Creator.Cell("**ResultA05_2").Str = "□"
					Me.Creator.Cell("**ResultA05_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA05_1").Str = "□"
					Me.Creator.Cell("**ResultA05_2").Str = "□"
					Me.Creator.Cell("**ResultA05_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA05_DL", CStr(65))
			End Select

			Select Case Me.Data.A06.Result
				Case 1
					Me.Creator.Cell("**ResultA06_1").Str = "■"
					Me.Creator.Cell("**ResultA06_2").Str = "□"
					Me.Creator.Cell("**ResultA06_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA06_1").Str = "□"
					Me.Creator.Cell("**ResultA06_2").Str = "■"
					Me.Creator.Cell("**ResultA06_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA06_1").Str = "□"
					Me.Creator.Cell("**ResultA06_2").Str = "□"
					Me.Creator.Cell("**ResultA06_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA06_1").Str = "□"
					Me.Creator.Cell("**ResultA06_2").Str = "□"
					Me.Creator.Cell("**ResultA06_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA06_DL", CStr(65))
			End Select

			Select Case Me.Data.A07.Result
				Case 1
					Me.Creator.Cell("**ResultA07_1").Str = "■"
					Me.Creator.Cell("**ResultA07_2").Str = "□"
					Me.Creator.Cell("**ResultA07_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA07_1").Str = "□"
					Me.Creator.Cell("**ResultA07_2").Str = "■"
					Me.Creator.Cell("**ResultA07_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA07_1").Str = "□"
					Me.Creator.Cell("**ResultA07_2").Str = "□"
					Me.Creator.Cell("**ResultA07_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA07_1").Str = "□"
					Me.Creator.Cell("**ResultA07_2").Str = "□"
					Me.Creator.Cell("**ResultA07_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA07_DL", CStr(65))
			End Select

			' A09 is written before A08 here, the same order the photo routine uses for its
			' headings. Within this method the order has no effect on the values, because each
			' block writes only its own markers.
			Select Case Me.Data.A09.Result
				Case 1
					Me.Creator.Cell("**ResultA09_1").Str = "■"
					Me.Creator.Cell("**ResultA09_2").Str = "□"
					Me.Creator.Cell("**ResultA09_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA09_1").Str = "□"
					Me.Creator.Cell("**ResultA09_2").Str = "■"
					Me.Creator.Cell("**ResultA09_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA09_1").Str = "□"
					Me.Creator.Cell("**ResultA09_2").Str = "□"
					Me.Creator.Cell("**ResultA09_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA09_1").Str = "□"
					Me.Creator.Cell("**ResultA09_2").Str = "□"
					Me.Creator.Cell("**ResultA09_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA09_DL", CStr(65))
			End Select

			'この間調査が入る
			Select Case Me.Data.A08.Result
				Case 1
					Me.Creator.Cell("**ResultA08_1").Str = "■"
					Me.Creator.Cell("**ResultA08_2").Str = "□"
					Me.Creator.Cell("**ResultA08_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA08_1").Str = "□"
					Me.Creator.Cell("**ResultA08_2").Str = "■"
					Me.Creator.Cell("**ResultA08_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA08_1").Str = "□"
					Me.Creator.Cell("**ResultA08_2").Str = "□"
					Me.Creator.Cell("**ResultA08_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA08_1").Str = "□"
					Me.Creator.Cell("**ResultA08_2").Str = "□"
					Me.Creator.Cell("**ResultA08_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA08_DL", CStr(65))
			End Select

			' From A10 onward the Case Else passes "50" to LineStyleDoubleAdd where A01 to A09
			' pass "65"; everything else about these blocks is the same.
			Select Case Me.Data.A10.Result
				Case 1
					Me.Creator.Cell("**ResultA10_1").Str = "■"
					Me.Creator.Cell("**ResultA10_2").Str = "□"
					Me.Creator.Cell("**ResultA10_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA10_1").Str = "□"
					Me.Creator.Cell("**ResultA10_2").Str = "■"
					Me.Creator.Cell("**ResultA10_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA10_1").Str = "□"
					Me.Creator.Cell("**ResultA10_2").Str = "□"
					Me.Creator.Cell("**ResultA10_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA10_1").Str = "□"
					Me.Creator.Cell("**ResultA10_2").Str = "□"
					Me.Creator.Cell("**ResultA10_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA10_DL", CStr(50))
			End Select

			Select Case Me.Data.A11.Result
				Case 1
					Me.Creator.Cell("**ResultA11_1").Str = "■"
					Me.Creator.Cell("**ResultA11_2").Str = "□"
					Me.Creator.Cell("**ResultA11_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA11_1").Str = "□"
					Me.Creator.Cell("**ResultA11_2").Str = "■"
					Me.Creator.Cell("**ResultA11_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA11_1").Str = "□"
					Me.Creator.Cell("**ResultA11_2").Str = "□"
					Me.Creator.Cell("**ResultA11_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA11_1").Str = "□"
					Me.Creator.Cell("**ResultA11_2").Str = "□"
					Me.Creator.Cell("**ResultA11_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA11_DL", CStr(50))
			End Select

			Select Case Me.Data.A12.Result
				Case 1
					Me.Creator.Cell("**ResultA12_1").Str = "■"
					Me.Creator.Cell("**ResultA12_2").Str = "□"
					Me.Creator.Cell("**ResultA12_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA12_1").Str = "□"
					Me.Creator.Cell("**ResultA12_2").Str = "■"
					Me.Creator.Cell("**ResultA12_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA12_1").Str = "□"
					Me.Creator.Cell("**ResultA12_2").Str = "□"
					Me.Creator.Cell("**ResultA12_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA12_1").Str = "□"
					Me.Creator.Cell("**ResultA12_2").Str = "□"
					Me.Creator.Cell("**ResultA12_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA12_DL", CStr(50))
			End Select

			Select Case Me.Data.A13.Result
				Case 1
					Me.Creator.Cell("**ResultA13_1").Str = "■"
					Me.Creator.Cell("**ResultA13_2").Str = "□"
					Me.Creator.Cell("**ResultA13_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA13_1").Str = "□"
					Me.Creator.Cell("**ResultA13_2").Str = "■"
					Me.Creator.Cell("**ResultA13_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA13_1").Str = "□"
					Me.Creator.Cell("**ResultA13_2").Str = "□"
					Me.Creator.Cell("**ResultA13_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA13_1").Str = "□"
					Me.Creator.Cell("**ResultA13_2").Str = "□"
					Me.Creator.Cell("**ResultA13_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA13_DL", CStr(50))
			End Select

			' Sets the overall judgment. Box 1 is ticked when at least one item above had result
			' 1, and box 2 otherwise. Example: all items at 2 or 3 give □ ■, while a single A05
			' result of 1 gives ■ □. Results of 4 or 0 have no effect on it.
			If bResult1Found = False Then
				Me.Creator.Cell("**Judgment_1").Str = "□"
				Me.Creator.Cell("**Judgment_2").Str = "■"
			ElseIf bResult1Found Then
				Me.Creator.Cell("**Judgment_1").Str = "■"
				Me.Creator.Cell("**Judgment_2").Str = "□"
			Else
				Me.Creator.Cell("**Judgment_1").Str = "□"
				Me.Creator.Cell("**Judgment_2").Str = "□"
			End If

			'15》検査者氏名
			Me.Creator.Cell("**EngineerName").Str = Me.Data.Info.EngineerName
			'16》建築士事務所の名称
			Me.Creator.Cell("**LectureInstitution").Str = Me.Data.Info.LectureInstitution
			'17》検査上資格認定者番号
			Me.Creator.Cell("**CertificateNo").Str = Me.Data.Info.CertificateNo


			' EngineerType uses the same three-way box pattern as ConstructionType.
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

			'18》登録者
			Me.Creator.Cell("**EngineerRegistName").Str = Me.Data.Info.EngineerRegistName

			' A two-way pair like LocationType: both cells are written in every case, and values
			' other than 1 and 2 leave both empty.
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

			'19》登録番号
			Me.Creator.Cell("**EngineerRegistNo").Str = Me.Data.Info.EngineerRegistNo
			'20》建築事務所名
			Me.Creator.Cell("**OfficeName").Str = Me.Data.Info.OfficeName
			'21》登録者／士名
			Me.Creator.Cell("**OfficeRegistName").Str = Me.Data.Info.OfficeRegistName
			'22》登録番号
			Me.Creator.Cell("**OfficeRegistNo").Str = Me.Data.Info.OfficeRegistNo

			' Reached only when every write above succeeded. An exception from the Creator, or a
			' data part that is Nothing, lands in the Catch and gives False with no message to the
			' user.
			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	'''　第1面
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 第1面() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False
		Dim value1 As Date

		Try
			' Fills the same header as 写真シート表紙: both dates, start and end time, weather, the
			' building name and the two attendee fields.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第1面.ToString)

			'=======================================================================
			'■診断実施日（調査日）を記入する項目がある場合は、以下の場所を使用
			'=======================================================================

			'1》報告日
			If (Date.TryParse(Me.Data.Info.CreateDate, value1)) Then
				' Unlike the summary sheet, this date goes through ToLongDateString, so its layout
				' follows the current culture; an unparsable value leaves the cell empty.
				Me.Creator.Cell("**CreateDate").Str = value1.ToLongDateString
			Else
				Me.Creator.Cell("**CreateDate").Str = String.Empty
			End If
			'2》検査日
			If (Date.TryParse(Me.Data.Info.InspectionDate, value1)) Then
				Me.Creator.Cell("**InspectionDate").Str = value1.ToLongDateString
			Else
				Me.Creator.Cell("**InspectionDate").Str = String.Empty
			End If

			'3》検査開始時間
			Me.Creator.Cell("**HourFrom").Str = Me.Data.Info.HourFrom
			' Hour and minute go into separate cells exactly as stored, with no check that
			' together they form a valid time.
			Me.Creator.Cell("**MinuteFrom").Str = Me.Data.Info.MinuteFrom
			'4》検査終了時間
			Me.Creator.Cell("**HourTo").Str = Me.Data.Info.HourTo
			Me.Creator.Cell("**MinuteTo").Str = Me.Data.Info.MinuteTo
			'5》天候
			Me.Creator.Cell("**Weather").Str = Me.Data.Info.Weather
			'6》建物名
			Me.Creator.Cell("**TatemonoName").Str = Me.Data.Info.TatemonoName
			'7》立会人
			Me.Creator.Cell("**TyousaIrainushi").Str = Me.Data.Info.TyousaIrainushi
			'8》検査立ち会い者
			Me.Creator.Cell("**TyousaTachiaisya").Str = Me.Data.Info.TyousaTachiaisya

			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	'''　第2面
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 第2面() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False

		Try
			' Repeats the summary sheet's header, item boxes and overall judgment on its own
			' sheet, then adds the A14 document section. Marker names are the same as on the
			' summary sheet, and each write lands on whichever sheet the line above made current.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第2面.ToString)

			Dim bResult1Found As Boolean = False
			Dim value1 As Date
			Dim ValueStr = String.Empty
			Dim MixResult As Integer = 0

			'1》報告日
			If (Date.TryParse(Me.Data.Info.CreateDate, value1)) Then
				' Uses the same unpadded year-month-day text as the summary sheet, not
				' ToLongDateString.
				Me.Creator.Cell("**CreateDate").Str = value1.Year & "年" & value1.Month & "月" & value1.Day & "日"
			Else
				Me.Creator.Cell("**CreateDate").Str = ""
			End If
			'2》建物名称
			Me.Creator.Cell("**TatemonoName").Str = Me.Data.Info.TatemonoName
			'3》所在地
			Me.Creator.Cell("**Location").Str = Me.Data.Info.Location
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

			'4》マンション名
			Me.Creator.Cell("**MansionName").Str = Me.Data.Info.MansionName
			'5》室番号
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

			'6》地上階層
			Me.Creator.Cell("**GroundFloor").Str = Me.Data.Info.GroundFloor
			'7》地下階層
			Me.Creator.Cell("**BasementFloor").Str = Me.Data.Info.BasementFloor
			'7》床面積
			Me.Creator.Cell("**FloorSpace").Str = Me.Data.Info.FloorSpace

			'8》検査日
			If (Date.TryParse(Me.Data.Info.InspectionDate, value1)) Then
				Me.Creator.Cell("**InspectionDate").Str = value1.ToLongDateString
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

			' The item blocks below follow the summary sheet's rules, including the A04 merge, the
			' A09-before-A08 order and the "65" or "50" argument, so changes to one sheet's logic
			' usually have to be repeated here to keep the two sheets in agreement.
			Select Case Me.Data.A01.Result
				Case 1
					Me.Creator.Cell("**ResultA01_1").Str = "■"
					Me.Creator.Cell("**ResultA01_2").Str = "□"
					Me.Creator.Cell("**ResultA01_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA01_1").Str = "□"
					Me.Creator.Cell("**ResultA01_2").Str = "■"
					Me.Creator.Cell("**ResultA01_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA01_1").Str = "□"
					Me.Creator.Cell("**ResultA01_2").Str = "□"
					Me.Creator.Cell("**ResultA01_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA01_1").Str = "□"
					Me.Creator.Cell("**ResultA01_2").Str = "□"
					Me.Creator.Cell("**ResultA01_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA01_DL", CStr(65))
			End Select

			Select Case Me.Data.A02.Result
				Case 1
					Me.Creator.Cell("**ResultA02_1").Str = "■"
					Me.Creator.Cell("**ResultA02_2").Str = "□"
					Me.Creator.Cell("**ResultA02_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA02_1").Str = "□"
					Me.Creator.Cell("**ResultA02_2").Str = "■"
					Me.Creator.Cell("**ResultA02_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA02_1").Str = "□"
					Me.Creator.Cell("**ResultA02_2").Str = "□"
					Me.Creator.Cell("**ResultA02_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA02_1").Str = "□"
					Me.Creator.Cell("**ResultA02_2").Str = "□"
					Me.Creator.Cell("**ResultA02_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA02_DL", CStr(65))
			End Select

			Select Case Me.Data.A03.Result
				Case 1
					Me.Creator.Cell("**ResultA03_1").Str = "■"
					Me.Creator.Cell("**ResultA03_2").Str = "□"
					Me.Creator.Cell("**ResultA03_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA03_1").Str = "□"
					Me.Creator.Cell("**ResultA03_2").Str = "■"
					Me.Creator.Cell("**ResultA03_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA03_1").Str = "□"
					Me.Creator.Cell("**ResultA03_2").Str = "□"
					Me.Creator.Cell("**ResultA03_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA03_1").Str = "□"
					Me.Creator.Cell("**ResultA03_2").Str = "□"
					Me.Creator.Cell("**ResultA03_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA03_DL", CStr(65))
			End Select

			'A04_1と2で３つのステータスを抜き出す
			If Me.Data.A04_1.Result = 1 Or Me.Data.A04_2.Result = 1 Then
				MixResult = 1
			ElseIf Me.Data.A04_1.Result = 2 Or Me.Data.A04_2.Result = 2 Then
				MixResult = 2
			ElseIf Me.Data.A04_1.Result = 3 Or Me.Data.A04_2.Result = 3 Then
				MixResult = 3
			Else
				MixResult = 0
			End If

			Select Case MixResult
				Case 1
					Me.Creator.Cell("**ResultA04_1").Str = "■"
					Me.Creator.Cell("**ResultA04_2").Str = "□"
					Me.Creator.Cell("**ResultA04_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA04_1").Str = "□"
					Me.Creator.Cell("**ResultA04_2").Str = "■"
					Me.Creator.Cell("**ResultA04_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA04_1").Str = "□"
					Me.Creator.Cell("**ResultA04_2").Str = "□"
					Me.Creator.Cell("**ResultA04_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA04_1").Str = "□"
					Me.Creator.Cell("**ResultA04_2").Str = "□"
					Me.Creator.Cell("**ResultA04_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA04_DL", CStr(65))
			End Select

			Select Case Me.Data.A05.Result
				Case 1
					Me.Creator.Cell("**ResultA05_1").Str = "■"
					Me.Creator.Cell("**ResultA05_2").Str = "□"
					Me.Creator.Cell("**ResultA05_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA05_1").Str = "□"
					Me.Creator.Cell("**ResultA05_2").Str = "■"
					Me.Creator.Cell("**ResultA05_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA05_1").Str = "□"
					Me.Creator.Cell("**ResultA05_2").Str = "□"
					Me.Creator.Cell("**ResultA05_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA05_1").Str = "□"
					Me.Creator.Cell("**ResultA05_2").Str = "□"
					Me.Creator.Cell("**ResultA05_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA05_DL", CStr(65))
			End Select

			Select Case Me.Data.A06.Result
				Case 1
					Me.Creator.Cell("**ResultA06_1").Str = "■"
					Me.Creator.Cell("**ResultA06_2").Str = "□"
					Me.Creator.Cell("**ResultA06_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA06_1").Str = "□"
					Me.Creator.Cell("**ResultA06_2").Str = "■"
					Me.Creator.Cell("**ResultA06_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA06_1").Str = "□"
					Me.Creator.Cell("**ResultA06_2").Str = "□"
					Me.Creator.Cell("**ResultA06_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA06_1").Str = "□"
					Me.Creator.Cell("**ResultA06_2").Str = "□"
					Me.Creator.Cell("**ResultA06_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA06_DL", CStr(65))
			End Select

			Select Case Me.Data.A07.Result
				Case 1
					Me.Creator.Cell("**ResultA07_1").Str = "■"
					Me.Creator.Cell("**ResultA07_2").Str = "□"
					Me.Creator.Cell("**ResultA07_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA07_1").Str = "□"
					Me.Creator.Cell("**ResultA07_2").Str = "■"
					Me.Creator.Cell("**ResultA07_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA07_1").Str = "□"
					Me.Creator.Cell("**ResultA07_2").Str = "□"
					Me.Creator.Cell("**ResultA07_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA07_1").Str = "□"
					Me.Creator.Cell("**ResultA07_2").Str = "□"
					Me.Creator.Cell("**ResultA07_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA07_DL", CStr(65))
			End Select

			Select Case Me.Data.A09.Result
				Case 1
					Me.Creator.Cell("**ResultA09_1").Str = "■"
					Me.Creator.Cell("**ResultA09_2").Str = "□"
					Me.Creator.Cell("**ResultA09_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA09_1").Str = "□"
					Me.Creator.Cell("**ResultA09_2").Str = "■"
					Me.Creator.Cell("**ResultA09_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA09_1").Str = "□"
					Me.Creator.Cell("**ResultA09_2").Str = "□"
					Me.Creator.Cell("**ResultA09_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA09_1").Str = "□"
					Me.Creator.Cell("**ResultA09_2").Str = "□"
					Me.Creator.Cell("**ResultA09_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA09_DL", CStr(65))
			End Select

			'この間調査が入る
			Select Case Me.Data.A08.Result
				Case 1
					Me.Creator.Cell("**ResultA08_1").Str = "■"
					Me.Creator.Cell("**ResultA08_2").Str = "□"
					Me.Creator.Cell("**ResultA08_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA08_1").Str = "□"
					Me.Creator.Cell("**ResultA08_2").Str = "■"
					Me.Creator.Cell("**ResultA08_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA08_1").Str = "□"
					Me.Creator.Cell("**ResultA08_2").Str = "□"
					Me.Creator.Cell("**ResultA08_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA08_1").Str = "□"
					Me.Creator.Cell("**ResultA08_2").Str = "□"
					Me.Creator.Cell("**ResultA08_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA08_DL", CStr(65))
			End Select

			Select Case Me.Data.A10.Result
				Case 1
					Me.Creator.Cell("**ResultA10_1").Str = "■"
					Me.Creator.Cell("**ResultA10_2").Str = "□"
					Me.Creator.Cell("**ResultA10_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA10_1").Str = "□"
					Me.Creator.Cell("**ResultA10_2").Str = "■"
					Me.Creator.Cell("**ResultA10_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA10_1").Str = "□"
					Me.Creator.Cell("**ResultA10_2").Str = "□"
					Me.Creator.Cell("**ResultA10_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA10_1").Str = "□"
					Me.Creator.Cell("**ResultA10_2").Str = "□"
					Me.Creator.Cell("**ResultA10_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA10_DL", CStr(50))
			End Select

			Select Case Me.Data.A11.Result
				Case 1
					Me.Creator.Cell("**ResultA11_1").Str = "■"
					Me.Creator.Cell("**ResultA11_2").Str = "□"
					Me.Creator.Cell("**ResultA11_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA11_1").Str = "□"
					Me.Creator.Cell("**ResultA11_2").Str = "■"
					Me.Creator.Cell("**ResultA11_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA11_1").Str = "□"
					Me.Creator.Cell("**ResultA11_2").Str = "□"
					Me.Creator.Cell("**ResultA11_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA11_1").Str = "□"
					Me.Creator.Cell("**ResultA11_2").Str = "□"
					Me.Creator.Cell("**ResultA11_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA11_DL", CStr(50))
			End Select

			Select Case Me.Data.A12.Result
				Case 1
					Me.Creator.Cell("**ResultA12_1").Str = "■"
					Me.Creator.Cell("**ResultA12_2").Str = "□"
					Me.Creator.Cell("**ResultA12_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA12_1").Str = "□"
					Me.Creator.Cell("**ResultA12_2").Str = "■"
					Me.Creator.Cell("**ResultA12_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA12_1").Str = "□"
					Me.Creator.Cell("**ResultA12_2").Str = "□"
					Me.Creator.Cell("**ResultA12_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA12_1").Str = "□"
					Me.Creator.Cell("**ResultA12_2").Str = "□"
					Me.Creator.Cell("**ResultA12_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA12_DL", CStr(50))
			End Select

			Select Case Me.Data.A13.Result
				Case 1
					Me.Creator.Cell("**ResultA13_1").Str = "■"
					Me.Creator.Cell("**ResultA13_2").Str = "□"
					Me.Creator.Cell("**ResultA13_3").Str = "□"
					bResult1Found = True
				Case 2
					Me.Creator.Cell("**ResultA13_1").Str = "□"
					Me.Creator.Cell("**ResultA13_2").Str = "■"
					Me.Creator.Cell("**ResultA13_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA13_1").Str = "□"
					Me.Creator.Cell("**ResultA13_2").Str = "□"
					Me.Creator.Cell("**ResultA13_3").Str = "■"
				Case Else
					Me.Creator.Cell("**ResultA13_1").Str = "□"
					Me.Creator.Cell("**ResultA13_2").Str = "□"
					Me.Creator.Cell("**ResultA13_3").Str = "□"
					clsExcel.LineStyleDoubleAdd(Me.Creator, "**ResultA13_DL", CStr(50))
			End Select

			' Same overall judgment as on the summary sheet: box 1 when any item above had result
			' 1, box 2 otherwise.
			If bResult1Found = False Then
				Me.Creator.Cell("**Judgment_1").Str = "□"
				Me.Creator.Cell("**Judgment_2").Str = "■"
			ElseIf bResult1Found = True Then
				Me.Creator.Cell("**Judgment_1").Str = "■"
				Me.Creator.Cell("**Judgment_2").Str = "□"
			Else
				Me.Creator.Cell("**Judgment_1").Str = "□"
				Me.Creator.Cell("**Judgment_2").Str = "□"
			End If

			'14》検査者氏名
			Me.Creator.Cell("**EngineerName").Str = Me.Data.Info.EngineerName
			'15》建築士事務所の名称
			Me.Creator.Cell("**LectureInstitution").Str = Me.Data.Info.LectureInstitution
			'16》検査上資格認定者番号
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

			'17》登録者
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

			'18》登録番号
			Me.Creator.Cell("**EngineerRegistNo").Str = Me.Data.Info.EngineerRegistNo
			'19》建築事務所名
			Me.Creator.Cell("**OfficeName").Str = Me.Data.Info.OfficeName
			'20》登録者／士名
			Me.Creator.Cell("**OfficeRegistName").Str = Me.Data.Info.OfficeRegistName
			'21》登録番号
			Me.Creator.Cell("**OfficeRegistNo").Str = Me.Data.Info.OfficeRegistNo

			' A14 has no Case Else. A result of 4 clears all three boxes, but any other value such
			' as 0 writes nothing and leaves the three cells as the template has them. A14 does
			' not feed bResult1Found, because the judgment has already been written above.
			Select Case Me.Data.A14.Result
				Case 1
					Me.Creator.Cell("**ResultA14_1").Str = "■"
					Me.Creator.Cell("**ResultA14_2").Str = "□"
					Me.Creator.Cell("**ResultA14_3").Str = "□"
				Case 2
					Me.Creator.Cell("**ResultA14_1").Str = "□"
					Me.Creator.Cell("**ResultA14_2").Str = "■"
					Me.Creator.Cell("**ResultA14_3").Str = "□"
				Case 3
					Me.Creator.Cell("**ResultA14_1").Str = "□"
					Me.Creator.Cell("**ResultA14_2").Str = "□"
					Me.Creator.Cell("**ResultA14_3").Str = "■"
				Case 4
					Me.Creator.Cell("**ResultA14_1").Str = "□"
					Me.Creator.Cell("**ResultA14_2").Str = "□"
					Me.Creator.Cell("**ResultA14_3").Str = "□"
			End Select

			' Builds a " / "-separated list from the document flags that are set. Check1 picks the
			' group: 1 selects the five Check2 flags and 2 selects the eight Check5 flags. Any
			' other Check1 value leaves the list empty.
			ValueStr = String.Empty
			Select Case Me.Data.A14.Check1
				Case 1
					' The inner IIf adds the separator only when something is already in ValueStr.
					' Example: Check2_a True, Check2_i False and Check2_u True give "確認済証", then
					' nothing, then "確認済証 / 確認台帳記載事項照明". IIf evaluates both of its branches before
					' choosing, which is harmless here because both are plain strings.
					ValueStr = ValueStr & IIf(Me.Data.A14.Check2_a, IIf(ValueStr = String.Empty, "", " / ") & "確認済証", "")
					ValueStr = ValueStr & IIf(Me.Data.A14.Check2_i, IIf(ValueStr = String.Empty, "", " / ") & "検査済証", "")
					ValueStr = ValueStr & IIf(Me.Data.A14.Check2_u, IIf(ValueStr = String.Empty, "", " / ") & "確認台帳記載事項照明", "")
					ValueStr = ValueStr & IIf(Me.Data.A14.Check2_e, IIf(ValueStr = String.Empty, "", " / ") & "新築時の建設住宅性能評価書", "")
					ValueStr = ValueStr & IIf(Me.Data.A14.Check2_o, IIf(ValueStr = String.Empty, "", " / ") & "（新築）住宅瑕疵担保責任保険の付保証明書", "")
				Case 2
					' Applies the same joining rule to the eight Check5 flags. The output follows
					' the order of these lines, so reordering them changes the text written to the
					' sheet.
					ValueStr = ValueStr & IIf(Me.Data.A14.Check5_a, IIf(ValueStr = String.Empty, "", " / ") & "既存住宅に係る建設住宅性能評価書（耐震等級1以上のもの）", "")
					ValueStr = ValueStr & IIf(Me.Data.A14.Check5_i, IIf(ValueStr = String.Empty, "", " / ") & "既存住宅売買瑕疵保険の付保証明書", "")
					ValueStr = ValueStr & IIf(Me.Data.A14.Check5_u, IIf(ValueStr = String.Empty, "", " / ") & "耐震基準適合証明書", "")
					ValueStr = ValueStr & IIf(Me.Data.A14.Check5_e, IIf(ValueStr = String.Empty, "", " / ") & "住宅耐震改修証明書", "")
					ValueStr = ValueStr & IIf(Me.Data.A14.Check5_o, IIf(ValueStr = String.Empty, "", " / ") & "耐震診断の結果報告書", "")
					ValueStr = ValueStr & IIf(Me.Data.A14.Check5_ka, IIf(ValueStr = String.Empty, "", " / ") & "固定資産税減額証明書", "")
					ValueStr = ValueStr & IIf(Me.Data.A14.Check5_ki, IIf(ValueStr = String.Empty, "", " / ") & "構造計算書", "")
					ValueStr = ValueStr & IIf(Me.Data.A14.Check5_ke, IIf(ValueStr = String.Empty, "", " / ") & "構造確認書", "")
			End Select

			' Written even when the list is empty, so a Check1 outside 1 and 2, or no set flag,
			' clears the cell.
			Creator.Cell("**DocumentName").Str = ValueStr

			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	'''　第3面
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 第3面() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False

		Try
			' Only makes the sheet current and reports success. Nothing on this sheet is filled
			' from the data, so the template's content is kept as it is.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第3面.ToString)

			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	'''　第4面
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 第4面() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False

		Try
			' Like 第3面, this only checks that the sheet can be found; no cell is written.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第4面.ToString)

			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	'''　第5面
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 第5面() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False

		Try
			' The detail sheets use a reset-then-mark pattern: every box of a group is first set
			' to □, then the Select Case ticks the one box matching the value. A value with no
			' matching Case (0 for no answer, or anything out of range) therefore leaves the whole
			' group empty and never keeps template content.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第5面.ToString)

			'#######################################################################
			'■結果データ
			'#######################################################################
			Me.Creator.Cell("**A01_Result1").Str = "□"
			Me.Creator.Cell("**A01_Result2").Str = "□"
			Me.Creator.Cell("**A01_Result3").Str = "□"
			Me.Creator.Cell("**A01_Result4").Str = "□"

			' There are four result boxes here, against three on the summary sheets. A result of 4
			' gets its own box on this sheet, while the summary sheets show it as a row with all
			' boxes empty plus the double-line style.
			Select Case Me.Data.A01.Result
				Case 1
					Me.Creator.Cell("**A01_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A01_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A01_Result3").Str = "■"
				Case 4
					Me.Creator.Cell("**A01_Result4").Str = "■"
			End Select

			'#######################################################################
			'■施工不良事象
			'#######################################################################
			Me.Creator.Cell("**A01_Check1_1").Str = "□"
			Me.Creator.Cell("**A01_Check1_2").Str = "□"
			Me.Creator.Cell("**A01_Check1_3").Str = "□"
			Me.Creator.Cell("**A01_Check1_4").Str = "□"

			' Check1 is a four-way choice. Check2 to Check6 below are two-way pairs (1 or 2), and
			' some of them are followed by free-text fields that are copied unchanged.
			Select Case Me.Data.A01.Check1
				Case 1
					Me.Creator.Cell("**A01_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A01_Check1_2").Str = "■"
				Case 3
					Me.Creator.Cell("**A01_Check1_3").Str = "■"
				Case 4
					Me.Creator.Cell("**A01_Check1_4").Str = "■"
			End Select

			Me.Creator.Cell("**A01_Check2_1").Str = "□"
			Me.Creator.Cell("**A01_Check2_2").Str = "□"

			Select Case Me.Data.A01.Check2
				Case 1
					Me.Creator.Cell("**A01_Check2_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A01_Check2_2").Str = "■"
			End Select

			' Text fields are assigned directly to .Str, so whatever the data holds is written
			' as-is, with no length or format check.
			Me.Creator.Cell("**A01_Check2_a").Str = Me.Data.A01.Check2_a
			Me.Creator.Cell("**A01_Check2_b").Str = Me.Data.A01.Check2_b

			Me.Creator.Cell("**A01_Check3_1").Str = "□"
			Me.Creator.Cell("**A01_Check3_2").Str = "□"

			Select Case Me.Data.A01.Check3
				Case 1
					Me.Creator.Cell("**A01_Check3_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A01_Check3_2").Str = "■"
			End Select

			Me.Creator.Cell("**A01_Check3_a").Str = Me.Data.A01.Check3_a
			Me.Creator.Cell("**A01_Check3_b").Str = Me.Data.A01.Check3_b

			Me.Creator.Cell("**A01_Check4_1").Str = "□"
			Me.Creator.Cell("**A01_Check4_2").Str = "□"

			Select Case Me.Data.A01.Check4
				Case 1
					Me.Creator.Cell("**A01_Check4_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A01_Check4_2").Str = "■"
			End Select

			Me.Creator.Cell("**A01_Check4_a").Str = Me.Data.A01.Check4_a

			Me.Creator.Cell("**A01_Check4_b_1").Str = "□"
			Me.Creator.Cell("**A01_Check4_b_2").Str = "□"

			' Check4_b and Check4_c are written independently of Check4. They are not cleared when
			' Check4 is 2, so stale sub-answers in the data still show on the sheet.
			Select Case Me.Data.A01.Check4_b
				Case 1
					Me.Creator.Cell("**A01_Check4_b_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A01_Check4_b_2").Str = "■"
			End Select

			Me.Creator.Cell("**A01_Check4_c_1").Str = "□"
			Me.Creator.Cell("**A01_Check4_c_2").Str = "□"

			Select Case Me.Data.A01.Check4_c
				Case 1
					Me.Creator.Cell("**A01_Check4_c_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A01_Check4_c_2").Str = "■"
			End Select


			Me.Creator.Cell("**A01_Check5_1").Str = "□"
			Me.Creator.Cell("**A01_Check5_2").Str = "□"

			Select Case Me.Data.A01.Check5
				Case 1
					Me.Creator.Cell("**A01_Check5_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A01_Check5_2").Str = "■"
			End Select

			' The single text value for Check5, copied unchanged.
			Me.Creator.Cell("**A01_Check5_a").Str = Me.Data.A01.Check5_a

			Me.Creator.Cell("**A01_Check6_1").Str = "□"
			Me.Creator.Cell("**A01_Check6_2").Str = "□"

			Select Case Me.Data.A01.Check6
				Case 1
					Me.Creator.Cell("**A01_Check6_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A01_Check6_2").Str = "■"
			End Select

			Me.Creator.Cell("**A01_Check6_a").Str = Me.Data.A01.Check6_a

			'#######################################################################
			'■備考
			'#######################################################################
			Me.Creator.Cell("**Bikou").Str = Me.Data.A01.Bikou

			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	'''　第6面
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 第6面() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False

		Try
			' One sheet carries two items, A02 and A03. Both result groups come first, then A02's
			' two checks, then A03's two checks, and finally one remarks cell shared by both
			' items.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第6面.ToString)

			'#######################################################################
			'■結果データ
			'#######################################################################
			Me.Creator.Cell("**A02_Result1").Str = "□"
			Me.Creator.Cell("**A02_Result2").Str = "□"
			Me.Creator.Cell("**A02_Result3").Str = "□"
			Me.Creator.Cell("**A02_Result4").Str = "□"

			Select Case Me.Data.A02.Result
				Case 1
					Me.Creator.Cell("**A02_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A02_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A02_Result3").Str = "■"
				Case 4
					Me.Creator.Cell("**A02_Result4").Str = "■"
			End Select

			'#######################################################################
			'■結果データ
			'#######################################################################
			Me.Creator.Cell("**A03_Result1").Str = "□"
			Me.Creator.Cell("**A03_Result2").Str = "□"
			Me.Creator.Cell("**A03_Result3").Str = "□"
			Me.Creator.Cell("**A03_Result4").Str = "□"

			' The A03 result uses its own four boxes with the same reset-then-mark rule as A02
			' above.
			Select Case Me.Data.A03.Result
				Case 1
					Me.Creator.Cell("**A03_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A03_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A03_Result3").Str = "■"
				Case 4
					Me.Creator.Cell("**A03_Result4").Str = "■"
			End Select

			'#######################################################################
			'■ひび割れ
			'#######################################################################
			Me.Creator.Cell("**A02_Check1_1").Str = "□"
			Me.Creator.Cell("**A02_Check1_2").Str = "□"

			Select Case Me.Data.A02.Check1
				Case 1
					Me.Creator.Cell("**A02_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A02_Check1_2").Str = "■"
			End Select

			' The two text values of A02's crack check, copied in order.
			Me.Creator.Cell("**A02_Check1_a1").Str = Me.Data.A02.Check1_a1
			Me.Creator.Cell("**A02_Check1_a2").Str = Me.Data.A02.Check1_a2

			'#######################################################################
			'■鉄筋のかぶり厚さ不足
			'#######################################################################
			Me.Creator.Cell("**A02_Check2_1").Str = "□"
			Me.Creator.Cell("**A02_Check2_2").Str = "□"

			Select Case Me.Data.A02.Check2
				Case 1
					Me.Creator.Cell("**A02_Check2_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A02_Check2_2").Str = "■"
			End Select

			Me.Creator.Cell("**A02_Check2_a").Str = Me.Data.A02.Check2_a
			Me.Creator.Cell("**A02_Check2_b").Str = Me.Data.A02.Check2_b

			'#######################################################################
			'■浮き
			'#######################################################################
			Me.Creator.Cell("**A03_Check1_1").Str = "□"
			Me.Creator.Cell("**A03_Check1_2").Str = "□"

			Select Case Me.Data.A03.Check1
				Case 1
					Me.Creator.Cell("**A03_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A03_Check1_2").Str = "■"
			End Select

			' Four text values for A03 Check1, copied in order a1 to a4; Check2 below has the same
			' four-value shape.
			Me.Creator.Cell("**A03_Check1_a1").Str = Me.Data.A03.Check1_a1
			Me.Creator.Cell("**A03_Check1_a2").Str = Me.Data.A03.Check1_a2
			Me.Creator.Cell("**A03_Check1_a3").Str = Me.Data.A03.Check1_a3
			Me.Creator.Cell("**A03_Check1_a4").Str = Me.Data.A03.Check1_a4

			'#######################################################################
			'■コンクリートすりへり
			'#######################################################################
			Me.Creator.Cell("**A03_Check2_1").Str = "□"
			Me.Creator.Cell("**A03_Check2_2").Str = "□"

			Select Case Me.Data.A03.Check2
				Case 1
					Me.Creator.Cell("**A03_Check2_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A03_Check2_2").Str = "■"
			End Select

			Me.Creator.Cell("**A03_Check2_a1").Str = Me.Data.A03.Check2_a1
			Me.Creator.Cell("**A03_Check2_a2").Str = Me.Data.A03.Check2_a2
			Me.Creator.Cell("**A03_Check2_a3").Str = Me.Data.A03.Check2_a3
			Me.Creator.Cell("**A03_Check2_a4").Str = Me.Data.A03.Check2_a4

			'#######################################################################
			'■備考
			'#######################################################################
			Me.Creator.Cell("**Bikou").Str = Me.Data.A02.Bikou & vbCrLf & Me.Data.A03.Bikou

			' At this point the remarks cell holds A02.Bikou and A03.Bikou joined by vbCrLf. When
			' both are empty the cell still contains that line break.
			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	'''　第7面
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 第7面() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False

		Try
			' Mirrors 第5面 field for field, reading A04_1 instead of A01 and using markers named
			' A04_1_…. The Check4 sub-boxes use b1/b2 and c1/c2 instead of b_1/b_2, so copying
			' blocks between the two methods needs care with the marker names.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第7面.ToString)

			'#######################################################################
			'■結果データ
			'#######################################################################
			Me.Creator.Cell("**A04_1_Result1").Str = "□"
			Me.Creator.Cell("**A04_1_Result2").Str = "□"
			Me.Creator.Cell("**A04_1_Result3").Str = "□"
			Me.Creator.Cell("**A04_1_Result4").Str = "□"

			' Shows A04_1's own four-way result here, even though the summary sheets show it only
			' merged with A04_2.
			Select Case Me.Data.A04_1.Result
				Case 1
					Me.Creator.Cell("**A04_1_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A04_1_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A04_1_Result3").Str = "■"
				Case 4
					Me.Creator.Cell("**A04_1_Result4").Str = "■"
			End Select

			'#######################################################################
			'■施工不良事象
			'#######################################################################
			Me.Creator.Cell("**A04_1_Check1_1").Str = "□"
			Me.Creator.Cell("**A04_1_Check1_2").Str = "□"
			Me.Creator.Cell("**A04_1_Check1_3").Str = "□"
			Me.Creator.Cell("**A04_1_Check1_4").Str = "□"

			Select Case Me.Data.A04_1.Check1
				Case 1
					Me.Creator.Cell("**A04_1_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A04_1_Check1_2").Str = "■"
				Case 3
					Me.Creator.Cell("**A04_1_Check1_3").Str = "■"
				Case 4
					Me.Creator.Cell("**A04_1_Check1_4").Str = "■"
			End Select

			Me.Creator.Cell("**A04_1_Check2_1").Str = "□"
			Me.Creator.Cell("**A04_1_Check2_2").Str = "□"

			Select Case Me.Data.A04_1.Check2
				Case 1
					Me.Creator.Cell("**A04_1_Check2_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A04_1_Check2_2").Str = "■"
			End Select

			Me.Creator.Cell("**A04_1_Check2_a").Str = Me.Data.A04_1.Check2_a
			Me.Creator.Cell("**A04_1_Check2_b").Str = Me.Data.A04_1.Check2_b

			Me.Creator.Cell("**A04_1_Check3_1").Str = "□"
			Me.Creator.Cell("**A04_1_Check3_2").Str = "□"

			Select Case Me.Data.A04_1.Check3
				Case 1
					Me.Creator.Cell("**A04_1_Check3_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A04_1_Check3_2").Str = "■"
			End Select

			Me.Creator.Cell("**A04_1_Check3_a").Str = Me.Data.A04_1.Check3_a
			Me.Creator.Cell("**A04_1_Check3_b").Str = Me.Data.A04_1.Check3_b

			Me.Creator.Cell("**A04_1_Check4_1").Str = "□"
			Me.Creator.Cell("**A04_1_Check4_2").Str = "□"

			Select Case Me.Data.A04_1.Check4
				Case 1
					Me.Creator.Cell("**A04_1_Check4_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A04_1_Check4_2").Str = "■"
			End Select

			Me.Creator.Cell("**A04_1_Check4_a").Str = Me.Data.A04_1.Check4_a

			Me.Creator.Cell("**A04_1_Check4_b1").Str = "□"
			Me.Creator.Cell("**A04_1_Check4_b2").Str = "□"

			Select Case Me.Data.A04_1.Check4_b
				Case 1
					Me.Creator.Cell("**A04_1_Check4_b1").Str = "■"
				Case 2
					Me.Creator.Cell("**A04_1_Check4_b2").Str = "■"
			End Select

			Me.Creator.Cell("**A04_1_Check4_c1").Str = "□"
			Me.Creator.Cell("**A04_1_Check4_c2").Str = "□"

			Select Case Me.Data.A04_1.Check4_c
				Case 1
					Me.Creator.Cell("**A04_1_Check4_c1").Str = "■"
				Case 2
					Me.Creator.Cell("**A04_1_Check4_c2").Str = "■"
			End Select

			Me.Creator.Cell("**A04_1_Check5_1").Str = "□"
			Me.Creator.Cell("**A04_1_Check5_2").Str = "□"

			Select Case Me.Data.A04_1.Check5
				Case 1
					Me.Creator.Cell("**A04_1_Check5_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A04_1_Check5_2").Str = "■"
			End Select

			Me.Creator.Cell("**A04_1_Check5_a").Str = Me.Data.A04_1.Check5_a

			Me.Creator.Cell("**A04_1_Check6_1").Str = "□"
			Me.Creator.Cell("**A04_1_Check6_2").Str = "□"

			Select Case Me.Data.A04_1.Check6
				Case 1
					Me.Creator.Cell("**A04_1_Check6_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A04_1_Check6_2").Str = "■"
			End Select

			Me.Creator.Cell("**A04_1_Check6_a").Str = Me.Data.A04_1.Check6_a

			'#######################################################################
			'■備考
			'#######################################################################
			Me.Creator.Cell("**Bikou").Str = Me.Data.A04_1.Bikou

			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	'''　第8面
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 第8面() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False

		Try
			' Handles the second wall part, A04_2: five two-way checks, each followed by its text
			' fields, plus its own remarks cell.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第8面.ToString)

			'#######################################################################
			'■結果データ
			'#######################################################################
			Me.Creator.Cell("**A04_2_Result1").Str = "□"
			Me.Creator.Cell("**A04_2_Result2").Str = "□"
			Me.Creator.Cell("**A04_2_Result3").Str = "□"
			Me.Creator.Cell("**A04_2_Result4").Str = "□"

			' A04_2's four result boxes, independent of the merged value the summary sheets show.
			Select Case Me.Data.A04_2.Result
				Case 1
					Me.Creator.Cell("**A04_2_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A04_2_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A04_2_Result3").Str = "■"
				Case 4
					Me.Creator.Cell("**A04_2_Result4").Str = "■"
			End Select

			'#######################################################################
			'■クロス類の不良事象
			'#######################################################################
			Me.Creator.Cell("**A04_2_Check1_1").Str = "□"
			Me.Creator.Cell("**A04_2_Check1_2").Str = "□"

			Select Case Me.Data.A04_2.Check1
				Case 1
					Me.Creator.Cell("**A04_2_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A04_2_Check1_2").Str = "■"
			End Select

			Me.Creator.Cell("**A04_2_Check1_a").Str = Me.Data.A04_2.Check1_a
			Me.Creator.Cell("**A04_2_Check1_b").Str = Me.Data.A04_2.Check1_b

			'#######################################################################
			'■ひび割れ
			'#######################################################################
			Me.Creator.Cell("**A04_2_Check2_1").Str = "□"
			Me.Creator.Cell("**A04_2_Check2_2").Str = "□"

			Select Case Me.Data.A04_2.Check2
				Case 1
					Me.Creator.Cell("**A04_2_Check2_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A04_2_Check2_2").Str = "■"
			End Select

			Me.Creator.Cell("**A04_2_Check2_a").Str = Me.Data.A04_2.Check2_a
			Me.Creator.Cell("**A04_2_Check2_b").Str = Me.Data.A04_2.Check2_b

			'#######################################################################
			'■接合部の隙間
			'#######################################################################
			Me.Creator.Cell("**A04_2_Check3_1").Str = "□"
			Me.Creator.Cell("**A04_2_Check3_2").Str = "□"

			Select Case Me.Data.A04_2.Check3
				Case 1
					Me.Creator.Cell("**A04_2_Check3_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A04_2_Check3_2").Str = "■"
			End Select

			Me.Creator.Cell("**A04_2_Check3_a").Str = Me.Data.A04_2.Check3_a

			'#######################################################################
			'■美装性
			'#######################################################################
			Me.Creator.Cell("**A04_2_Check4_1").Str = "□"
			Me.Creator.Cell("**A04_2_Check4_2").Str = "□"

			Select Case Me.Data.A04_2.Check4
				Case 1
					Me.Creator.Cell("**A04_2_Check4_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A04_2_Check4_2").Str = "■"
			End Select

			Me.Creator.Cell("**A04_2_Check4_a").Str = Me.Data.A04_2.Check4_a
			Me.Creator.Cell("**A04_2_Check4_b").Str = Me.Data.A04_2.Check4_b

			'#######################################################################
			'■浮き(空隙)
			'#######################################################################
			Me.Creator.Cell("**A04_2_Check5_1").Str = "□"
			Me.Creator.Cell("**A04_2_Check5_2").Str = "□"

			Select Case Me.Data.A04_2.Check5
				Case 1
					Me.Creator.Cell("**A04_2_Check5_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A04_2_Check5_2").Str = "■"
			End Select

			Me.Creator.Cell("**A04_2_Check5_a").Str = Me.Data.A04_2.Check5_a

			'#######################################################################
			'■備考
			'#######################################################################
			Me.Creator.Cell("**Bikou").Str = Me.Data.A04_2.Bikou

			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	'''　第9面
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 第9面() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False

		Try
			' A05 has one two-way check followed by three text values, and its own remarks cell.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第9面.ToString)

			'#######################################################################
			'■結果データ
			'#######################################################################
			Me.Creator.Cell("**A05_Result1").Str = "□"
			Me.Creator.Cell("**A05_Result2").Str = "□"
			Me.Creator.Cell("**A05_Result3").Str = "□"
			Me.Creator.Cell("**A05_Result4").Str = "□"

			Select Case Me.Data.A05.Result
				Case 1
					Me.Creator.Cell("**A05_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A05_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A05_Result3").Str = "■"
				Case 4
					Me.Creator.Cell("**A05_Result4").Str = "■"
			End Select

			'#######################################################################
			'■施工不良
			'#######################################################################
			Me.Creator.Cell("**A05_Check1_1").Str = "□"
			Me.Creator.Cell("**A05_Check1_2").Str = "□"

			Select Case Me.Data.A05.Check1
				Case 1
					Me.Creator.Cell("**A05_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A05_Check1_2").Str = "■"
			End Select

			Me.Creator.Cell("**A05_Check1_a1").Str = Me.Data.A05.Check1_a1
			Me.Creator.Cell("**A05_Check1_a2").Str = Me.Data.A05.Check1_a2
			Me.Creator.Cell("**A05_Check1_a3").Str = Me.Data.A05.Check1_a3

			'#######################################################################
			'■備考
			'#######################################################################
			Me.Creator.Cell("**Bikou").Str = Me.Data.A05.Bikou

			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	'''　第10面
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 第10面() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False

		Try
			' Covers A06 and A07 together: both result groups first, then A06's five checks and
			' A07's three. Checks that have sub-answers (A06 Check3_b and Check3_c, A07 Check1_b
			' and Check1_c) get their own reset-then-mark pairs.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第10面.ToString)

			'#######################################################################
			'■結果データ
			'#######################################################################
			Me.Creator.Cell("**A06_Result1").Str = "□"
			Me.Creator.Cell("**A06_Result2").Str = "□"
			Me.Creator.Cell("**A06_Result3").Str = "□"
			Me.Creator.Cell("**A06_Result4").Str = "□"

			Select Case Me.Data.A06.Result
				Case 1
					Me.Creator.Cell("**A06_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A06_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A06_Result3").Str = "■"
				Case 4
					Me.Creator.Cell("**A06_Result4").Str = "■"
			End Select

			Me.Creator.Cell("**A07_Result1").Str = "□"
			Me.Creator.Cell("**A07_Result2").Str = "□"
			Me.Creator.Cell("**A07_Result3").Str = "□"
			Me.Creator.Cell("**A07_Result4").Str = "□"

			Select Case Me.Data.A07.Result
				Case 1
					Me.Creator.Cell("**A07_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A07_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A07_Result3").Str = "■"
				Case 4
					Me.Creator.Cell("**A07_Result4").Str = "■"
			End Select

			'#######################################################################
			'■施工不良
			'#######################################################################
			Me.Creator.Cell("**A06_Check1_1").Str = "□"
			Me.Creator.Cell("**A06_Check1_2").Str = "□"

			Select Case Me.Data.A06.Check1
				Case 1
					Me.Creator.Cell("**A06_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A06_Check1_2").Str = "■"
			End Select

			Me.Creator.Cell("**A06_Check1_a").Str = Me.Data.A06.Check1_a
			Me.Creator.Cell("**A06_Check1_b").Str = Me.Data.A06.Check1_b

			'#######################################################################
			'■外壁目違い
			'#######################################################################
			Me.Creator.Cell("**A06_Check2_1").Str = "□"
			Me.Creator.Cell("**A06_Check2_2").Str = "□"

			Select Case Me.Data.A06.Check2
				Case 1
					Me.Creator.Cell("**A06_Check2_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A06_Check2_2").Str = "■"
			End Select

			Me.Creator.Cell("**A06_Check2_a").Str = Me.Data.A06.Check2_a
			Me.Creator.Cell("**A06_Check2_b").Str = Me.Data.A06.Check2_b

			'#######################################################################
			'■外壁隙間
			'#######################################################################
			Me.Creator.Cell("**A06_Check3_1").Str = "□"
			Me.Creator.Cell("**A06_Check3_2").Str = "□"

			Select Case Me.Data.A06.Check3
				Case 1
					Me.Creator.Cell("**A06_Check3_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A06_Check3_2").Str = "■"
			End Select

			Me.Creator.Cell("**A06_Check3_a").Str = Me.Data.A06.Check3_a
			' The Check3 sub-answer boxes are reset and then written whatever the Check3 value
			' itself is.
			Me.Creator.Cell("**A06_Check3_b1").Str = "□"
			Me.Creator.Cell("**A06_Check3_b2").Str = "□"

			Select Case Me.Data.A06.Check3_b
				Case 1
					Me.Creator.Cell("**A06_Check3_b1").Str = "■"
				Case 2
					Me.Creator.Cell("**A06_Check3_b2").Str = "■"
			End Select

			Me.Creator.Cell("**A06_Check3_c1").Str = "□"
			Me.Creator.Cell("**A06_Check3_c2").Str = "□"

			Select Case Me.Data.A06.Check3_c
				Case 1
					Me.Creator.Cell("**A06_Check3_c1").Str = "■"
				Case 2
					Me.Creator.Cell("**A06_Check3_c2").Str = "■"
			End Select

			'#######################################################################
			'■外壁の段差・不陸⇒実製品においてはデータがありません（★）
			'#######################################################################
			Me.Creator.Cell("**A06_Check4_1").Str = "□"
			Me.Creator.Cell("**A06_Check4_2").Str = "□"

			Select Case Me.Data.A06.Check4
				Case 1
					Me.Creator.Cell("**A06_Check4_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A06_Check4_2").Str = "■"
			End Select

			Me.Creator.Cell("**A06_Check4_a").Str = Me.Data.A06.Check4_a

			'#######################################################################
			'■外壁の通気・止水部の貫通⇒実製品においてはデータがありません（★）
			'#######################################################################
			Me.Creator.Cell("**A06_Check5_1").Str = "□"
			Me.Creator.Cell("**A06_Check5_2").Str = "□"

			Select Case Me.Data.A06.Check5
				Case 1
					Me.Creator.Cell("**A06_Check5_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A06_Check5_2").Str = "■"
			End Select

			Me.Creator.Cell("**A06_Check5_a").Str = Me.Data.A06.Check5_a

			'#######################################################################
			'■窓回り・サッシュ
			'#######################################################################
			Me.Creator.Cell("**A07_Check1_1").Str = "□"
			Me.Creator.Cell("**A07_Check1_2").Str = "□"

			Select Case Me.Data.A07.Check1
				Case 1
					Me.Creator.Cell("**A07_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A07_Check1_2").Str = "■"
			End Select

			Me.Creator.Cell("**A07_Check1_a").Str = Me.Data.A07.Check1_a
			' Same layout as A06 Check3: one text value, then two sub-answer pairs that do not
			' depend on the main Check1 value.
			Me.Creator.Cell("**A07_Check1_b1").Str = "□"
			Me.Creator.Cell("**A07_Check1_b2").Str = "□"

			Select Case Me.Data.A07.Check1_b
				Case 1
					Me.Creator.Cell("**A07_Check1_b1").Str = "■"
				Case 2
					Me.Creator.Cell("**A07_Check1_b2").Str = "■"
			End Select

			Me.Creator.Cell("**A07_Check1_c1").Str = "□"
			Me.Creator.Cell("**A07_Check1_c2").Str = "□"

			Select Case Me.Data.A07.Check1_c
				Case 1
					Me.Creator.Cell("**A07_Check1_c1").Str = "■"
				Case 2
					Me.Creator.Cell("**A07_Check1_c2").Str = "■"
			End Select

			'#######################################################################
			'■バルコニー
			'#######################################################################
			Me.Creator.Cell("**A07_Check2_1").Str = "□"
			Me.Creator.Cell("**A07_Check2_2").Str = "□"

			Select Case Me.Data.A07.Check2
				Case 1
					Me.Creator.Cell("**A07_Check2_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A07_Check2_2").Str = "■"
			End Select

			Me.Creator.Cell("**A07_Check2_a").Str = Me.Data.A07.Check2_a

			'#######################################################################
			'■軒天
			'#######################################################################
			Me.Creator.Cell("**A07_Check3_1").Str = "□"
			Me.Creator.Cell("**A07_Check3_2").Str = "□"

			Select Case Me.Data.A07.Check3
				Case 1
					Me.Creator.Cell("**A07_Check3_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A07_Check3_2").Str = "■"
			End Select

			Me.Creator.Cell("**A07_Check3_a").Str = Me.Data.A07.Check3_a

			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	'''　第11面
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 第11面() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False

		Try
			' A09 with seven two-way checks. From Check2 onward each check also carries two text
			' values and a location (_1a, _2a, _loc), copied unchanged.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第11面.ToString)

			'#######################################################################
			'■結果データ
			'#######################################################################
			Me.Creator.Cell("**A09_Result1").Str = "□"
			Me.Creator.Cell("**A09_Result2").Str = "□"
			Me.Creator.Cell("**A09_Result3").Str = "□"
			Me.Creator.Cell("**A09_Result4").Str = "□"

			Select Case Me.Data.A09.Result
				Case 1
					Me.Creator.Cell("**A09_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A09_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A09_Result3").Str = "■"
				Case 4
					Me.Creator.Cell("**A09_Result4").Str = "■"
			End Select

			'#######################################################################
			'■鉄筋違い、間隔不良
			'#######################################################################
			Me.Creator.Cell("**A09_Check1_1").Str = "□"
			Me.Creator.Cell("**A09_Check1_2").Str = "□"

			' Check1 has boxes only; no text fields follow it.
			Select Case Me.Data.A09.Check1
				Case 1
					Me.Creator.Cell("**A09_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A09_Check1_2").Str = "■"
			End Select

			'#######################################################################
			'■かぶり不足
			'#######################################################################
			Me.Creator.Cell("**A09_Check2_1").Str = "□"
			Me.Creator.Cell("**A09_Check2_2").Str = "□"

			Select Case Me.Data.A09.Check2
				Case 1
					Me.Creator.Cell("**A09_Check2_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A09_Check2_2").Str = "■"
			End Select

			Me.Creator.Cell("**A09_Check2_1a").Str = Me.Data.A09.Check2_1a
			Me.Creator.Cell("**A09_Check2_2a").Str = Me.Data.A09.Check2_2a
			Me.Creator.Cell("**A09_Check2_loc").Str = Me.Data.A09.Check2_loc

			'#######################################################################
			'■梁の内部に鉄筋の密集部がある
			'#######################################################################
			Me.Creator.Cell("**A09_Check3_1").Str = "□"
			Me.Creator.Cell("**A09_Check3_2").Str = "□"

			Select Case Me.Data.A09.Check3
				Case 1
					Me.Creator.Cell("**A09_Check3_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A09_Check3_2").Str = "■"
			End Select

			Me.Creator.Cell("**A09_Check3_1a").Str = Me.Data.A09.Check3_1a
			Me.Creator.Cell("**A09_Check3_2a").Str = Me.Data.A09.Check3_2a
			Me.Creator.Cell("**A09_Check3_loc").Str = Me.Data.A09.Check3_loc

			'#######################################################################
			'■かぶり不足（＠）
			'#######################################################################
			Me.Creator.Cell("**A09_Check4_1").Str = "□"
			Me.Creator.Cell("**A09_Check4_2").Str = "□"

			Select Case Me.Data.A09.Check4
				Case 1
					Me.Creator.Cell("**A09_Check4_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A09_Check4_2").Str = "■"
			End Select

			Me.Creator.Cell("**A09_Check4_1a").Str = Me.Data.A09.Check4_1a
			Me.Creator.Cell("**A09_Check4_2a").Str = Me.Data.A09.Check4_2a
			Me.Creator.Cell("**A09_Check4_loc").Str = Me.Data.A09.Check4_loc

			'#######################################################################
			'■鉄筋違い、間隔不良（＠）
			'#######################################################################
			Me.Creator.Cell("**A09_Check5_1").Str = "□"
			Me.Creator.Cell("**A09_Check5_2").Str = "□"

			Select Case Me.Data.A09.Check5
				Case 1
					Me.Creator.Cell("**A09_Check5_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A09_Check5_2").Str = "■"
			End Select

			Me.Creator.Cell("**A09_Check5_1a").Str = Me.Data.A09.Check5_1a
			Me.Creator.Cell("**A09_Check5_2a").Str = Me.Data.A09.Check5_2a
			Me.Creator.Cell("**A09_Check5_loc").Str = Me.Data.A09.Check5_loc

			'#######################################################################
			'■その他 ひび割れ
			'#######################################################################
			Me.Creator.Cell("**A09_Check6_1").Str = "□"
			Me.Creator.Cell("**A09_Check6_2").Str = "□"

			Select Case Me.Data.A09.Check6
				Case 1
					Me.Creator.Cell("**A09_Check6_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A09_Check6_2").Str = "■"
			End Select

			Me.Creator.Cell("**A09_Check6_1a").Str = Me.Data.A09.Check6_1a
			Me.Creator.Cell("**A09_Check6_2a").Str = Me.Data.A09.Check6_2a
			Me.Creator.Cell("**A09_Check6_loc").Str = Me.Data.A09.Check6_loc

			'#######################################################################
			'■その他
			'#######################################################################
			Me.Creator.Cell("**A09_Check7_1").Str = "□"
			Me.Creator.Cell("**A09_Check7_2").Str = "□"

			Select Case Me.Data.A09.Check7
				Case 1
					Me.Creator.Cell("**A09_Check7_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A09_Check7_2").Str = "■"
			End Select

			Me.Creator.Cell("**A09_Check7_1a").Str = Me.Data.A09.Check7_1a
			Me.Creator.Cell("**A09_Check7_2a").Str = Me.Data.A09.Check7_2a
			Me.Creator.Cell("**A09_Check7_loc").Str = Me.Data.A09.Check7_loc

			'#######################################################################
			'■備考
			'#######################################################################
			Me.Creator.Cell("**Bikou").Str = Me.Data.A09.Bikou

			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	'''　第12面
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 第12面() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False

		Try
			' A08 has eleven two-way checks. Check1 to Check3 have boxes only, while Check4 to
			' Check11 each add a location and a text value.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第12面.ToString)

			'#######################################################################
			'■結果データ
			'#######################################################################
			Me.Creator.Cell("**A08_Result1").Str = "□"
			Me.Creator.Cell("**A08_Result2").Str = "□"
			Me.Creator.Cell("**A08_Result3").Str = "□"
			Me.Creator.Cell("**A08_Result4").Str = "□"

			Select Case Me.Data.A08.Result
				Case 1
					Me.Creator.Cell("**A08_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A08_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A08_Result3").Str = "■"
				Case 4
					Me.Creator.Cell("**A08_Result4").Str = "■"
			End Select

			'#######################################################################
			'■クリート強度違い
			'#######################################################################
			Me.Creator.Cell("**A08_Check1_1").Str = "□"
			Me.Creator.Cell("**A08_Check1_2").Str = "□"

			Select Case Me.Data.A08.Check1
				Case 1
					Me.Creator.Cell("**A08_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A08_Check1_2").Str = "■"
			End Select

			'#######################################################################
			'■骨材違い
			'#######################################################################
			Me.Creator.Cell("**A08_Check2_1").Str = "□"
			Me.Creator.Cell("**A08_Check2_2").Str = "□"

			Select Case Me.Data.A08.Check2
				Case 1
					Me.Creator.Cell("**A08_Check2_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A08_Check2_2").Str = "■"
			End Select

			'#######################################################################
			'■テストハンマー打音
			'#######################################################################
			Me.Creator.Cell("**A08_Check3_1").Str = "□"
			Me.Creator.Cell("**A08_Check3_2").Str = "□"

			Select Case Me.Data.A08.Check3
				Case 1
					Me.Creator.Cell("**A08_Check3_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A08_Check3_2").Str = "■"
			End Select

			'#######################################################################
			'■明確な空洞音
			'#######################################################################
			Me.Creator.Cell("**A08_Check4_1").Str = "□"
			Me.Creator.Cell("**A08_Check4_2").Str = "□"

			Select Case Me.Data.A08.Check4
				Case 1
					Me.Creator.Cell("**A08_Check4_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A08_Check4_2").Str = "■"
			End Select

			' This location-then-text pair repeats for each later check up to Check11.
			Me.Creator.Cell("**A08_Check4_loc").Str = Me.Data.A08.Check4_loc
			Me.Creator.Cell("**A08_Check4_a").Str = Me.Data.A08.Check4_a

			'#######################################################################
			'■不良な空洞音(＠)　※製品の違いによります
			'#######################################################################
			Me.Creator.Cell("**A08_Check5_1").Str = "□"
			Me.Creator.Cell("**A08_Check5_2").Str = "□"

			Select Case Me.Data.A08.Check5
				Case 1
					Me.Creator.Cell("**A08_Check5_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A08_Check5_2").Str = "■"
			End Select

			Me.Creator.Cell("**A08_Check5_loc").Str = Me.Data.A08.Check5_loc
			Me.Creator.Cell("**A08_Check5_a").Str = Me.Data.A08.Check5_a

			'#######################################################################
			'■浮き(＠)　※製品の違いによります
			'#######################################################################
			Me.Creator.Cell("**A08_Check6_1").Str = "□"
			Me.Creator.Cell("**A08_Check6_2").Str = "□"

			Select Case Me.Data.A08.Check6
				Case 1
					Me.Creator.Cell("**A08_Check6_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A08_Check6_2").Str = "■"
			End Select

			Me.Creator.Cell("**A08_Check6_loc").Str = Me.Data.A08.Check6_loc
			Me.Creator.Cell("**A08_Check6_a").Str = Me.Data.A08.Check6_a

			'#######################################################################
			'■不純物
			'#######################################################################
			Me.Creator.Cell("**A08_Check7_1").Str = "□"
			Me.Creator.Cell("**A08_Check7_2").Str = "□"

			Select Case Me.Data.A08.Check7
				Case 1
					Me.Creator.Cell("**A08_Check7_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A08_Check7_2").Str = "■"
			End Select

			Me.Creator.Cell("**A08_Check7_loc").Str = Me.Data.A08.Check7_loc
			Me.Creator.Cell("**A08_Check7_a").Str = Me.Data.A08.Check7_a

			'#######################################################################
			'■材料分離
			'#######################################################################
			Me.Creator.Cell("**A08_Check8_1").Str = "□"
			Me.Creator.Cell("**A08_Check8_2").Str = "□"

			Select Case Me.Data.A08.Check8
				Case 1
					Me.Creator.Cell("**A08_Check8_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A08_Check8_2").Str = "■"
			End Select

			Me.Creator.Cell("**A08_Check8_loc").Str = Me.Data.A08.Check8_loc
			Me.Creator.Cell("**A08_Check8_a").Str = Me.Data.A08.Check8_a

			'#######################################################################
			'■コールドジョイント
			'#######################################################################
			Me.Creator.Cell("**A08_Check9_1").Str = "□"
			Me.Creator.Cell("**A08_Check9_2").Str = "□"

			Select Case Me.Data.A08.Check9
				Case 1
					Me.Creator.Cell("**A08_Check9_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A08_Check9_2").Str = "■"
			End Select

			Me.Creator.Cell("**A08_Check9_loc").Str = Me.Data.A08.Check9_loc
			Me.Creator.Cell("**A08_Check9_a").Str = Me.Data.A08.Check9_a

			'#######################################################################
			'■豆板
			'#######################################################################
			Me.Creator.Cell("**A08_Check10_1").Str = "□"
			Me.Creator.Cell("**A08_Check10_2").Str = "□"

			Select Case Me.Data.A08.Check10
				Case 1
					Me.Creator.Cell("**A08_Check10_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A08_Check10_2").Str = "■"
			End Select

			Me.Creator.Cell("**A08_Check10_loc").Str = Me.Data.A08.Check10_loc
			Me.Creator.Cell("**A08_Check10_a").Str = Me.Data.A08.Check10_a

			'#######################################################################
			'■モルタル・仕上げ材の浮き
			'#######################################################################
			Me.Creator.Cell("**A08_Check11_1").Str = "□"
			Me.Creator.Cell("**A08_Check11_2").Str = "□"

			Select Case Me.Data.A08.Check11
				Case 1
					Me.Creator.Cell("**A08_Check11_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A08_Check11_2").Str = "■"
			End Select

			Me.Creator.Cell("**A08_Check11_loc").Str = Me.Data.A08.Check11_loc
			Me.Creator.Cell("**A08_Check11_a").Str = Me.Data.A08.Check11_a

			'#######################################################################
			'■備考
			'#######################################################################
			Me.Creator.Cell("**Bikou").Str = Me.Data.A08.Bikou

			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	'''　第13面
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 第13面() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False

		Try
			' Three items share one sheet. The results for A10, A11 and A12 come first, then A10's
			' two checks and the single checks of A11 and A12. The remarks cell joins all three
			' remarks with line breaks, so it holds two vbCrLf even when all three are empty.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第13面.ToString)

			'#######################################################################
			'■結果データ
			'#######################################################################
			Me.Creator.Cell("**A10_Result1").Str = "□"
			Me.Creator.Cell("**A10_Result2").Str = "□"
			Me.Creator.Cell("**A10_Result3").Str = "□"
			Me.Creator.Cell("**A10_Result4").Str = "□"

			Select Case Me.Data.A10.Result
				Case 1
					Me.Creator.Cell("**A10_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A10_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A10_Result3").Str = "■"
				Case 4
					Me.Creator.Cell("**A10_Result4").Str = "■"
			End Select

			'#######################################################################
			'■結果データ
			'#######################################################################
			Me.Creator.Cell("**A11_Result1").Str = "□"
			Me.Creator.Cell("**A11_Result2").Str = "□"
			Me.Creator.Cell("**A11_Result3").Str = "□"
			Me.Creator.Cell("**A11_Result4").Str = "□"

			Select Case Me.Data.A11.Result
				Case 1
					Me.Creator.Cell("**A11_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A11_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A11_Result3").Str = "■"
				Case 4
					Me.Creator.Cell("**A11_Result4").Str = "■"
			End Select

			'#######################################################################
			'■結果データ
			'#######################################################################
			Me.Creator.Cell("**A12_Result1").Str = "□"
			Me.Creator.Cell("**A12_Result2").Str = "□"
			Me.Creator.Cell("**A12_Result3").Str = "□"
			Me.Creator.Cell("**A12_Result4").Str = "□"

			Select Case Me.Data.A12.Result
				Case 1
					Me.Creator.Cell("**A12_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A12_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A12_Result3").Str = "■"
				Case 4
					Me.Creator.Cell("**A12_Result4").Str = "■"
			End Select

			'#######################################################################
			'■外壁の部位
			'#######################################################################
			Me.Creator.Cell("**A10_Check1_1").Str = "□"
			Me.Creator.Cell("**A10_Check1_2").Str = "□"

			Select Case Me.Data.A10.Check1
				Case 1
					Me.Creator.Cell("**A10_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A10_Check1_2").Str = "■"
			End Select

			' The two text values of A10 Check1, copied in order.
			Me.Creator.Cell("**A10_Check1_a1").Str = Me.Data.A10.Check1_a1
			Me.Creator.Cell("**A10_Check1_a2").Str = Me.Data.A10.Check1_a2

			'#######################################################################
			'■シーリング材の不良事象
			'#######################################################################
			Me.Creator.Cell("**A10_Check2_1").Str = "□"
			Me.Creator.Cell("**A10_Check2_2").Str = "□"

			Select Case Me.Data.A10.Check2
				Case 1
					Me.Creator.Cell("**A10_Check2_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A10_Check2_2").Str = "■"
			End Select

			Me.Creator.Cell("**A10_Check2_a").Str = Me.Data.A10.Check2_a

			'#######################################################################
			'■内壁の不良事象
			'#######################################################################
			Me.Creator.Cell("**A11_Check1_1").Str = "□"
			Me.Creator.Cell("**A11_Check1_2").Str = "□"

			Select Case Me.Data.A11.Check1
				Case 1
					Me.Creator.Cell("**A11_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A11_Check1_2").Str = "■"
			End Select

			Me.Creator.Cell("**A11_Check1_a").Str = Me.Data.A11.Check1_a

			'#######################################################################
			'■天井の不良事象
			'#######################################################################
			Me.Creator.Cell("**A12_Check1_1").Str = "□"
			Me.Creator.Cell("**A12_Check1_2").Str = "□"

			Select Case Me.Data.A12.Check1
				Case 1
					Me.Creator.Cell("**A12_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A12_Check1_2").Str = "■"
			End Select

			Me.Creator.Cell("**A12_Check1_a").Str = Me.Data.A12.Check1_a

			'#######################################################################
			'■備考
			'#######################################################################
			Me.Creator.Cell("**Bikou").Str = Me.Data.A10.Bikou & vbCrLf & Me.Data.A11.Bikou & vbCrLf & Me.Data.A12.Bikou

			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	'''　第14面
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 第14面() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False

		Try
			' A13 with four two-way checks; only Check4 has a text field.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第14面.ToString)

			'#######################################################################
			'■結果データ
			'#######################################################################
			Me.Creator.Cell("**A13_Result1").Str = "□"
			Me.Creator.Cell("**A13_Result2").Str = "□"
			Me.Creator.Cell("**A13_Result3").Str = "□"
			Me.Creator.Cell("**A13_Result4").Str = "□"

			Select Case Me.Data.A13.Result
				Case 1
					Me.Creator.Cell("**A13_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A13_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A13_Result3").Str = "■"
				Case 4
					Me.Creator.Cell("**A13_Result4").Str = "■"
			End Select

			'#######################################################################
			'■屋根ふき材の不良事象
			'#######################################################################
			Me.Creator.Cell("**A13_Check1_1").Str = "□"
			Me.Creator.Cell("**A13_Check1_2").Str = "□"

			Select Case Me.Data.A13.Check1
				Case 1
					Me.Creator.Cell("**A13_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A13_Check1_2").Str = "■"
			End Select

			'#######################################################################
			'■軒天フェイシャルボードの不良事象
			'#######################################################################
			Me.Creator.Cell("**A13_Check2_1").Str = "□"
			Me.Creator.Cell("**A13_Check2_2").Str = "□"

			Select Case Me.Data.A13.Check2
				Case 1
					Me.Creator.Cell("**A13_Check2_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A13_Check2_2").Str = "■"
			End Select

			'#######################################################################
			'■雨樋，笠木等の不良事象
			'#######################################################################
			Me.Creator.Cell("**A13_Check3_1").Str = "□"
			Me.Creator.Cell("**A13_Check3_2").Str = "□"

			Select Case Me.Data.A13.Check3
				Case 1
					Me.Creator.Cell("**A13_Check3_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A13_Check3_2").Str = "■"
			End Select

			'#######################################################################
			'■屋上保護よう材の不良事象
			'#######################################################################
			Me.Creator.Cell("**A13_Check4_1").Str = "□"
			Me.Creator.Cell("**A13_Check4_2").Str = "□"

			Select Case Me.Data.A13.Check4
				Case 1
					Me.Creator.Cell("**A13_Check4_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A13_Check4_2").Str = "■"
			End Select

			Me.Creator.Cell("**A13_Check4_a").Str = Me.Data.A13.Check4_a

			'#######################################################################
			'■備考
			'#######################################################################
			Me.Creator.Cell("**Bikou").Str = Me.Data.A13.Bikou

			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	'''　第15面
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 第15面() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False

		Try
			' A14 document check. Results have only three boxes on this sheet, so a Result of 4
			' leaves all three empty here, just as it does on 第2面.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第15面.ToString)

			'#######################################################################
			'■結果データ
			'#######################################################################
			Me.Creator.Cell("**A14_Result1").Str = "□"
			Me.Creator.Cell("**A14_Result2").Str = "□"
			Me.Creator.Cell("**A14_Result3").Str = "□"

			Select Case Me.Data.A14.Result
				Case 1
					Me.Creator.Cell("**A14_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A14_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A14_Result3").Str = "■"
			End Select

			'#######################################################################
			'■資料照合
			'#######################################################################
			Me.Creator.Cell("**A14_Check1_1").Str = "□"
			Me.Creator.Cell("**A14_Check1_2").Str = "□"

			Select Case Me.Data.A14.Check1
				Case 1
					Me.Creator.Cell("**A14_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A14_Check1_2").Str = "■"
			End Select

			' Each Boolean flag maps directly to one box: False writes □ and True writes ■. The
			' flags are independent, so any number of them in a group can be ticked at once.
			Select Case Me.Data.A14.Check2_a
				Case False
					Me.Creator.Cell("**A14_Check2_a").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check2_a").Str = "■"
			End Select

			Select Case Me.Data.A14.Check2_i
				Case False
					Me.Creator.Cell("**A14_Check2_i").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check2_i").Str = "■"
			End Select

			Select Case Me.Data.A14.Check2_u
				Case False
					Me.Creator.Cell("**A14_Check2_u").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check2_u").Str = "■"
			End Select

			Select Case Me.Data.A14.Check2_e
				Case False
					Me.Creator.Cell("**A14_Check2_e").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check2_e").Str = "■"
			End Select

			Select Case Me.Data.A14.Check2_o
				Case False
					Me.Creator.Cell("**A14_Check2_o").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check2_o").Str = "■"
			End Select

			' The Check3 flags have the same five letters as Check2 and are ticked independently
			' of them.
			Select Case Me.Data.A14.Check3_a
				Case False
					Me.Creator.Cell("**A14_Check3_a").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check3_a").Str = "■"
			End Select

			Select Case Me.Data.A14.Check3_i
				Case False
					Me.Creator.Cell("**A14_Check3_i").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check3_i").Str = "■"
			End Select

			Select Case Me.Data.A14.Check3_u
				Case False
					Me.Creator.Cell("**A14_Check3_u").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check3_u").Str = "■"
			End Select

			Select Case Me.Data.A14.Check3_e
				Case False
					Me.Creator.Cell("**A14_Check3_e").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check3_e").Str = "■"
			End Select

			Select Case Me.Data.A14.Check3_o
				Case False
					Me.Creator.Cell("**A14_Check3_o").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check3_o").Str = "■"
			End Select

			Me.Creator.Cell("**A14_Check4_1").Str = "□"
			Me.Creator.Cell("**A14_Check4_2").Str = "□"
			Me.Creator.Cell("**A14_Check4_3").Str = "□"

			' Check4 and Check7 are this sheet's three-way choices, both using the reset-then-mark
			' pattern.
			Select Case Me.Data.A14.Check4
				Case 1
					Me.Creator.Cell("**A14_Check4_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A14_Check4_2").Str = "■"
				Case 3
					Me.Creator.Cell("**A14_Check4_3").Str = "■"
			End Select

			' The eight Check5 flags are the same ones whose names 第2面 joins into the document
			' list when Check1 is 2.
			Select Case Me.Data.A14.Check5_a
				Case False
					Me.Creator.Cell("**A14_Check5_a").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check5_a").Str = "■"
			End Select

			Select Case Me.Data.A14.Check5_i
				Case False
					Me.Creator.Cell("**A14_Check5_i").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check5_i").Str = "■"
			End Select

			Select Case Me.Data.A14.Check5_u
				Case False
					Me.Creator.Cell("**A14_Check5_u").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check5_u").Str = "■"
			End Select

			Select Case Me.Data.A14.Check5_e
				Case False
					Me.Creator.Cell("**A14_Check5_e").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check5_e").Str = "■"
			End Select

			Select Case Me.Data.A14.Check5_o
				Case False
					Me.Creator.Cell("**A14_Check5_o").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check5_o").Str = "■"
			End Select

			Select Case Me.Data.A14.Check5_ka
				Case False
					Me.Creator.Cell("**A14_Check5_ka").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check5_ka").Str = "■"
			End Select

			Select Case Me.Data.A14.Check5_ki
				Case False
					Me.Creator.Cell("**A14_Check5_ki").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check5_ki").Str = "■"
			End Select

			Select Case Me.Data.A14.Check5_ke
				Case False
					Me.Creator.Cell("**A14_Check5_ke").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check5_ke").Str = "■"
			End Select

			' The Check6 group has four flags (a, i, u, e), one fewer than Check2 and Check3.
			Select Case Me.Data.A14.Check6_a
				Case False
					Me.Creator.Cell("**A14_Check6_a").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check6_a").Str = "■"
			End Select

			Select Case Me.Data.A14.Check6_i
				Case False
					Me.Creator.Cell("**A14_Check6_i").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check6_i").Str = "■"
			End Select

			Select Case Me.Data.A14.Check6_u
				Case False
					Me.Creator.Cell("**A14_Check6_u").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check6_u").Str = "■"
			End Select

			Select Case Me.Data.A14.Check6_e
				Case False
					Me.Creator.Cell("**A14_Check6_e").Str = "□"
				Case True
					Me.Creator.Cell("**A14_Check6_e").Str = "■"
			End Select

			Me.Creator.Cell("**A14_Check7_1").Str = "□"
			Me.Creator.Cell("**A14_Check7_2").Str = "□"
			Me.Creator.Cell("**A14_Check7_3").Str = "□"

			Select Case Me.Data.A14.Check7
				Case 1
					Me.Creator.Cell("**A14_Check7_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A14_Check7_2").Str = "■"
				Case 3
					Me.Creator.Cell("**A14_Check7_3").Str = "■"
			End Select

			'#######################################################################
			'■備考
			'#######################################################################
			Me.Creator.Cell("**Bikou").Str = Me.Data.A14.Bikou

			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	'''　第16面
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 第16面() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True

		Dim RetValue As Boolean = False

		Try
			' Covers the option-equipment items A16 and A17: both result groups, then A16's five
			' checks and A17's two, and a remarks cell joining A16 and A17 with a line break.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.第16面.ToString)

			'#######################################################################
			'■結果データ
			'#######################################################################
			Me.Creator.Cell("**A16_Result1").Str = "□"
			Me.Creator.Cell("**A16_Result2").Str = "□"
			Me.Creator.Cell("**A16_Result3").Str = "□"
			Me.Creator.Cell("**A16_Result4").Str = "□"

			Select Case Me.Data.A16.Result
				Case 1
					Me.Creator.Cell("**A16_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A16_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A16_Result3").Str = "■"
				Case 4
					Me.Creator.Cell("**A16_Result4").Str = "■"
			End Select

			'#######################################################################
			'■結果データ
			'#######################################################################
			Me.Creator.Cell("**A17_Result1").Str = "□"
			Me.Creator.Cell("**A17_Result2").Str = "□"
			Me.Creator.Cell("**A17_Result3").Str = "□"
			Me.Creator.Cell("**A17_Result4").Str = "□"

			Select Case Me.Data.A17.Result
				Case 1
					Me.Creator.Cell("**A17_Result1").Str = "■"
				Case 2
					Me.Creator.Cell("**A17_Result2").Str = "■"
				Case 3
					Me.Creator.Cell("**A17_Result3").Str = "■"
				Case 4
					Me.Creator.Cell("**A17_Result4").Str = "■"
			End Select


			'#######################################################################
			'■給水管等のき損
			'#######################################################################
			Me.Creator.Cell("**A16_Check1_1").Str = "□"
			Me.Creator.Cell("**A16_Check1_2").Str = "□"

			Select Case Me.Data.A16.Check1
				Case 1
					Me.Creator.Cell("**A16_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A16_Check1_2").Str = "■"
			End Select

			Me.Creator.Cell("**A16_Check1_a").Str = Me.Data.A16.Check1_a

			'#######################################################################
			'■排水管等のき損
			'#######################################################################
			Me.Creator.Cell("**A16_Check2_1").Str = "□"
			Me.Creator.Cell("**A16_Check2_2").Str = "□"

			Select Case Me.Data.A16.Check2
				Case 1
					Me.Creator.Cell("**A16_Check2_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A16_Check2_2").Str = "■"
			End Select

			Me.Creator.Cell("**A16_Check2_a").Str = Me.Data.A16.Check2_a

			'#######################################################################
			'■換気ダクト等のき損
			'#######################################################################
			Me.Creator.Cell("**A16_Check3_1").Str = "□"
			Me.Creator.Cell("**A16_Check3_2").Str = "□"

			Select Case Me.Data.A16.Check3
				Case 1
					Me.Creator.Cell("**A16_Check3_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A16_Check3_2").Str = "■"
			End Select

			Me.Creator.Cell("**A16_Check3_a").Str = Me.Data.A16.Check3_a

			'#######################################################################
			'■確認口の不具合
			'#######################################################################
			Me.Creator.Cell("**A16_Check4_1").Str = "□"
			Me.Creator.Cell("**A16_Check4_2").Str = "□"

			Select Case Me.Data.A16.Check4
				Case 1
					Me.Creator.Cell("**A16_Check4_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A16_Check4_2").Str = "■"
			End Select

			Me.Creator.Cell("**A16_Check4_a").Str = Me.Data.A16.Check4_a

			'#######################################################################
			'■腐食部の取り合い
			'#######################################################################
			Me.Creator.Cell("**A16_Check5_1").Str = "□"
			Me.Creator.Cell("**A16_Check5_2").Str = "□"

			Select Case Me.Data.A16.Check5
				Case 1
					Me.Creator.Cell("**A16_Check5_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A16_Check5_2").Str = "■"
			End Select

			Me.Creator.Cell("**A16_Check5_a").Str = Me.Data.A16.Check5_a

			'#######################################################################
			'■結果データ（オプション給排水設備、電気設備、ガス設備）
			'#######################################################################
			Me.Creator.Cell("**A17_Check1_1").Str = "□"
			Me.Creator.Cell("**A17_Check1_2").Str = "□"

			Select Case Me.Data.A17.Check1
				Case 1
					Me.Creator.Cell("**A17_Check1_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A17_Check1_2").Str = "■"
			End Select

			' A17 Check1 carries two text values and a location; Check2 below carries two text
			' values but no location.
			Me.Creator.Cell("**A17_Check1_a").Str = Me.Data.A17.Check1_a
			Me.Creator.Cell("**A17_Check1_b").Str = Me.Data.A17.Check1_b
			Me.Creator.Cell("**A17_Check1_loc").Str = Me.Data.A17.Check1_loc

			'#######################################################################
			'■電気設備、ガス設備、給排水設備の不具合
			'#######################################################################
			Me.Creator.Cell("**A17_Check2_1").Str = "□"
			Me.Creator.Cell("**A17_Check2_2").Str = "□"

			Select Case Me.Data.A17.Check2
				Case 1
					Me.Creator.Cell("**A17_Check2_1").Str = "■"
				Case 2
					Me.Creator.Cell("**A17_Check2_2").Str = "■"
			End Select

			Me.Creator.Cell("**A17_Check2_a").Str = Me.Data.A17.Check2_a
			Me.Creator.Cell("**A17_Check2_b").Str = Me.Data.A17.Check2_b

			'#######################################################################
			'■備考（オプション設備を合体）
			'#######################################################################
			Me.Creator.Cell("**Bikou").Str = Me.Data.A16.Bikou & vbCrLf & Me.Data.A17.Bikou

			RetValue = True

		Catch excep As Exception
			RetValue = False
		End Try

		Return RetValue

	End Function

	''' <summary>
	''' 写真シート表紙
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 写真シート表紙() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True
		Dim RetValue As Boolean = False

		Dim value1 As Date	'シートへ出力する値を格納する変数（日付）

		Try
			' Writes the same markers from the same Info fields as 第1面, on the photo cover sheet,
			' so a template change to these markers affects both methods.
			Me.Creator.SheetNo = Me.Creator.SheetNo2(Report.写真シート表紙.ToString)

			'=======================================================================
			'■診断実施日（調査日）を記入する項目がある場合は、以下の場所を使用
			'=======================================================================

			'1》報告日
			If (Date.TryParse(Me.Data.Info.CreateDate, value1)) Then
				' An unparsable date leaves the cell empty, as on 第1面.
				Me.Creator.Cell("**CreateDate").Str = value1.ToLongDateString
			Else
				Me.Creator.Cell("**CreateDate").Str = String.Empty
			End If
			'2》検査日
			If (Date.TryParse(Me.Data.Info.InspectionDate, value1)) Then
				Me.Creator.Cell("**InspectionDate").Str = value1.ToLongDateString
			Else
				Me.Creator.Cell("**InspectionDate").Str = String.Empty
			End If

			'3》検査開始時間
			Me.Creator.Cell("**HourFrom").Str = Me.Data.Info.HourFrom
			Me.Creator.Cell("**MinuteFrom").Str = Me.Data.Info.MinuteFrom
			'4》検査終了時間
			Me.Creator.Cell("**HourTo").Str = Me.Data.Info.HourTo
			Me.Creator.Cell("**MinuteTo").Str = Me.Data.Info.MinuteTo
			'5》天候
			Me.Creator.Cell("**Weather").Str = Me.Data.Info.Weather
			'6》建物名
			Me.Creator.Cell("**TatemonoName").Str = Me.Data.Info.TatemonoName
			'7》立会人
			Me.Creator.Cell("**TyousaIrainushi").Str = Me.Data.Info.TyousaIrainushi
			'8》検査立ち会い者
			Me.Creator.Cell("**TyousaTachiaisya").Str = Me.Data.Info.TyousaTachiaisya

			RetValue = True

		Catch excep As Exception

			RetValue = False
		End Try

		Return RetValue

	End Function


	''' <summary>
	''' 写真シート
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function 写真シート() As Boolean
		Const C_SUBTITLE As String = ""
		Const C_SUCCESS As Boolean = True
		Dim RetValue As Boolean = False

		' NetPath is built before the Try, so a failure to load the configuration or to read the
		' building name goes to the caller of 写真シート rather than to the message box below. The
		' folder is SaveFolder\SAVE\ plus the trimmed building name and a trailing backslash, and
		' each photo's FileName is appended to it.
		Dim config = New clsConfig
		Dim NetPath = config.Load().FolderInfo.SaveFolder & "\" & "SAVE\" & Data.Info.TatemonoName.Trim & "\"

		Dim strimg As String = ""

		' Position of the photo template sheet. Page copies are inserted after it, and it is
		' deleted at the end once at least one section has photos.
		Dim iSheet As Integer = Me.Creator.SheetNo2(Report.写真シート.ToString)

		' Starts at the template position and grows by one for each new page, so lCopySheet -
		' iSheet is the page number that goes into each copy's name.
		Dim lCopySheet As Integer = 0	'写真シート作成にて作成されたシート番号を記録する（複製元として使用するため）
		Dim lPhotoCount As Integer = 0	'写真シートに張り付けた写真数
		' With a value of 2, odd photo numbers open a new page in the upper frame and even numbers
		' fill the lower frame of the same page.
		Dim lPhotoSpace As Integer = 2	'写真張り付け用Ｙポジション
		Dim lTopSpace As Integer = 1	'写真シートの空ページ位置
		Dim lSheetHeight = 58	'シートの縦幅（ページ内使用行数）
		Dim lSheetLimit = lTopSpace + lSheetHeight	'分岐行（この行数以下の場合は上段、それ以上の場合に下段））
		Dim lPagedNo As Integer = 0		'ページング番号
		Dim lytop As Integer = 0

		' Maps each section heading to its item Result, with 0 for 基本情報. It is used to tick the
		' result column for every photo in that section.
		Dim CheckedPictures As New Dictionary(Of String, Integer)   'チェック項目の値を写真シート用に変換
		' Maps the same headings to their photo lists. A section is added only when it has at
		' least one photo, and each Add below is paired with one to CheckedPictures, so the two
		' dictionaries always have the same keys.
		Dim AryH As New Dictionary(Of String, List(Of Photo))       'メイン部分

		Try
			'////////////////////////////////////////////////////////////////////////////////////////
			'　項目別判定項目チェックデータをテーブルに格納
			'////////////////////////////////////////////////////////////////////////////////////////
			'基本情報
			If (Data.Info IsNot Nothing) Then
				' A section needs its part, its Photos list and at least one photo. A part or list
				' that is Nothing is skipped instead of failing. The keys are distinct literals,
				' so Add never meets a duplicate key.
				If (Data.Info.Photos IsNot Nothing) Then
					If (Data.Info.Photos.Count > 0) Then
						CheckedPictures.Add("基本情報", 0)
						AryH.Add("基本情報", Data.Info.Photos)
					End If
				End If
			End If

			'A01
			If (Data.A01 IsNot Nothing) Then
				If (Data.A01.Photos IsNot Nothing) Then
					If (Data.A01.Photos.Count > 0) Then
						' The heading text is also the key matched by the Select Case in the
						' paging loop. Renaming a heading here needs the same change there, or its
						' column-3 mark stops appearing.
						CheckedPictures.Add("【 １ 】 基礎(構造)", Data.A01.Result)
						AryH.Add("【 １ 】 基礎(構造)", Data.A01.Photos)
					End If
				End If
			End If


			'A02
			If (Data.A02 IsNot Nothing) Then
				If (Data.A02.Photos IsNot Nothing) Then
					If (Data.A02.Photos.Count > 0) Then
						CheckedPictures.Add("【 ２ 】 床(構造)", Data.A02.Result)
						AryH.Add("【 ２ 】 床(構造)", Data.A02.Photos)
					End If
				End If
			End If

			'A03
			If (Data.A03 IsNot Nothing) Then
				If (Data.A03.Photos IsNot Nothing) Then
					If (Data.A03.Photos.Count > 0) Then
						CheckedPictures.Add("【 ３ 】 柱及び梁(構造)", Data.A03.Result)
						AryH.Add("【 ３ 】 柱及び梁(構造)", Data.A03.Photos)
					End If
				End If
			End If

			'A04_1
			If (Data.A04_1 IsNot Nothing) Then
				If (Data.A04_1.Photos IsNot Nothing) Then
					If (Data.A04_1.Photos.Count > 0) Then
						CheckedPictures.Add("【 ４ 】 外壁１(構造)", Data.A04_1.Result)
						AryH.Add("【 ４ 】 外壁１(構造)", Data.A04_1.Photos)
					End If
				End If
			End If

			'A04_2
			If (Data.A04_2 IsNot Nothing) Then
				If (Data.A04_2.Photos IsNot Nothing) Then
					If (Data.A04_2.Photos.Count > 0) Then
						CheckedPictures.Add("【 ４ 】 外壁２(構造)", Data.A04_2.Result)
						AryH.Add("【 ４ 】 外壁２(構造)", Data.A04_2.Photos)
					End If
				End If
			End If

			'A05
			If (Data.A05 IsNot Nothing) Then
				If (Data.A05.Photos IsNot Nothing) Then
					If (Data.A05.Photos.Count > 0) Then
						CheckedPictures.Add("【 ５ 】 バルコニー(及び共用廊下)(構造)", Data.A05.Result)
						AryH.Add("【 ５ 】 バルコニー(及び共用廊下)(構造)", Data.A05.Photos)
					End If
				End If
			End If

			'A06
			If (Data.A06 IsNot Nothing) Then
				If (Data.A06.Photos IsNot Nothing) Then
					If (Data.A06.Photos.Count > 0) Then
						CheckedPictures.Add("【 ６ 】 内壁(構造)", Data.A06.Result)
						AryH.Add("【 ６ 】 内壁(構造)", Data.A06.Photos)
					End If
				End If
			End If

			'A07
			If (Data.A07 IsNot Nothing) Then
				If (Data.A07.Photos IsNot Nothing) Then
					If (Data.A07.Photos.Count > 0) Then
						CheckedPictures.Add("【 ７ 】 天井(構造)", Data.A07.Result)
						AryH.Add("【 ７ 】 天井(構造)", Data.A07.Photos)
					End If
				End If
			End If

			'A09
			If (Data.A09 IsNot Nothing) Then
				If (Data.A09.Photos IsNot Nothing) Then
					If (Data.A09.Photos.Count > 0) Then
						' A09 is added before A08, so its photos are numbered before A08's,
						' matching the order of the detail sheets.
						CheckedPictures.Add("【 ９ 】 鉄筋探査(構造)", Data.A09.Result)
						AryH.Add("【 ９ 】 鉄筋探査(構造)", Data.A09.Photos)
					End If
				End If
			End If

			'A08
			If (Data.A08 IsNot Nothing) Then
				If (Data.A08.Photos IsNot Nothing) Then
					If (Data.A08.Photos.Count > 0) Then
						CheckedPictures.Add("【 ８ 】 コンクリート圧縮強度(構造)", Data.A08.Result)
						AryH.Add("【 ８ 】 コンクリート圧縮強度(構造)", Data.A08.Photos)
					End If
				End If
			End If

			'A10
			If (Data.A10 IsNot Nothing) Then
				If (Data.A10.Photos IsNot Nothing) Then
					If (Data.A10.Photos.Count > 0) Then
						CheckedPictures.Add("【１０】 外壁(雨水)", Data.A10.Result)
						AryH.Add("【１０】 外壁(雨水)", Data.A10.Photos)
					End If
				End If
			End If

			'A11
			If (Data.A11 IsNot Nothing) Then
				If (Data.A11.Photos IsNot Nothing) Then
					If (Data.A11.Photos.Count > 0) Then
						CheckedPictures.Add("【１１】 内壁(雨水)", Data.A11.Result)
						AryH.Add("【１１】 内壁(雨水)", Data.A11.Photos)
					End If
				End If
			End If

			'A12
			If (Data.A12 IsNot Nothing) Then
				If (Data.A12.Photos IsNot Nothing) Then
					If (Data.A12.Photos.Count > 0) Then
						CheckedPictures.Add("【１２】 天井(雨水)", Data.A12.Result)
						AryH.Add("【１２】 天井(雨水)", Data.A12.Photos)
					End If
				End If
			End If

			'A13
			If (Data.A13 IsNot Nothing) Then
				If (Data.A13.Photos IsNot Nothing) Then
					If (Data.A13.Photos.Count > 0) Then
						CheckedPictures.Add("【１３】 屋根(雨水)", Data.A13.Result)
						AryH.Add("【１３】 屋根(雨水)", Data.A13.Photos)
					End If
				End If
			End If

			'A14
			If (Data.A14 IsNot Nothing) Then
				If (Data.A14.Photos IsNot Nothing) Then
					If (Data.A14.Photos.Count > 0) Then
						CheckedPictures.Add("【１４】 耐震性に関する書類の確認", Data.A14.Result)
						AryH.Add("【１４】 耐震性に関する書類の確認", Data.A14.Photos)
					End If
				End If
			End If

			'A16
			If (Data.A16 IsNot Nothing) Then
				If (Data.A16.Photos IsNot Nothing) Then
					If (Data.A16.Photos.Count > 0) Then
						' A16 appears under heading 15 and A17 under heading 16. The headings, not
						' the field names, drive the marks in the loop below.
						CheckedPictures.Add("【１５】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】", Data.A16.Result)
						AryH.Add("【１５】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】", Data.A16.Photos)
					End If
				End If
			End If


			'A17
			If (Data.A17 IsNot Nothing) Then
				If (Data.A17.Photos IsNot Nothing) Then
					If (Data.A17.Photos.Count > 0) Then
						CheckedPictures.Add("【１６】 オプション給排水設備・電気設備・ガス設備", Data.A17.Result)
						AryH.Add("【１６】 オプション給排水設備・電気設備・ガス設備", Data.A17.Photos)
					End If
				End If
			End If

			'//////////////////////////////////////////////////////////////////////////////////////////
			' Sheet Info
			'//////////////////////////////////////////////////////////////////////////////////////////
			lCopySheet = iSheet
			' When no section has photos, nothing is copied or deleted, and the template sheet
			' stays in the workbook.
			If AryH.Count > 0 Then
				'総項目数ループ

				For Each entry As KeyValuePair(Of String, List(Of Photo)) In AryH
					' Photos are numbered across all sections in the order AryH is enumerated, so
					' a single page can hold the last photo of one section in its upper frame and
					' the first photo of the next section in its lower frame.
					For Each data2 As Photo In entry.Value

						' Unselected photos are skipped entirely and do not advance lPhotoCount,
						' so they take neither a frame nor a number.
						If data2.SelPict = False Then
						Else
							'全写真数
							lPhotoCount = lPhotoCount + 1

							'写真張り付け用Y座標（２枚ずつ張り付け）
							If lPhotoCount Mod lPhotoSpace = 1 Then
								'奇数の場合、改ページ
								lCopySheet = lCopySheet + 1
								' Copies the untouched template to the next position, with the
								' page number in its name. Example: the first selected photo gives
								' count 1, 1 Mod 2 = 1, lCopySheet = iSheet + 1 and a sheet named
								' 写真シート1. The second photo stays on that sheet, and count 3
								' creates 写真シート2.
								Creator.CopySheet(iSheet, lCopySheet, "写真シート" & (lCopySheet - iSheet).ToString)
								lytop = 1
							Else
								' An even count uses the lower frame of the page created for the
								' previous photo. lytop 29 places every row of this slot 28 rows
								' below the same row of the upper slot.
								lytop = 29
							End If

							' Makes the current page current by name before every write, so each
							' photo lands on its copy and never on the template.
							Creator.SheetNo = Creator.SheetNo2("写真シート" & (lCopySheet - iSheet).ToString)
							' Writes the running photo number in column 36, two rows below the
							' slot's top row.
							Creator.Pos(36, lytop + 2).Value = lPhotoCount

							'項目ＯＫボタン無し
							Select Case entry.Key
								' Ticks the row for the photo's section in column 3, at a fixed
								' offset from the slot top. Both wall parts share offset 7, and
								' the rain-water items start at offset 17.
								Case "基本情報"
									Creator.Pos(3, lytop + 2).Value = "■"

								Case "【 １ 】 基礎(構造)"
									Creator.Pos(3, lytop + 4).Value = "■"

								Case "【 ２ 】 床(構造)"
									Creator.Pos(3, lytop + 5).Value = "■"

								Case "【 ３ 】 柱及び梁(構造)"
									Creator.Pos(3, lytop + 6).Value = "■"

								Case "【 ４ 】 外壁１(構造)"
									Creator.Pos(3, lytop + 7).Value = "■"

								Case "【 ４ 】 外壁２(構造)"
									Creator.Pos(3, lytop + 7).Value = "■"

								Case "【 ５ 】 バルコニー(及び共用廊下)(構造)"
									Creator.Pos(3, lytop + 8).Value = "■"

								Case "【 ６ 】 内壁(構造)"
									Creator.Pos(3, lytop + 9).Value = "■"

								Case "【 ７ 】 天井(構造)"
									Creator.Pos(3, lytop + 10).Value = "■"

								Case "【 ９ 】 鉄筋探査(構造)"
									Creator.Pos(3, lytop + 11).Value = "■"

								Case "【 ８ 】 コンクリート圧縮強度(構造)"
									Creator.Pos(3, lytop + 12).Value = "■"

								Case "【１０】 外壁(雨水)"
									Creator.Pos(3, lytop + 17).Value = "■"

								Case "【１１】 内壁(雨水)"
									Creator.Pos(3, lytop + 18).Value = "■"

								Case "【１２】 天井(雨水)"
									Creator.Pos(3, lytop + 19).Value = "■"

								Case "【１３】 屋根(雨水)"
									Creator.Pos(3, lytop + 20).Value = "■"

								Case "【１５】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】"
									' For this section the row depends on each photo's own Check
									' value: 1 or 2 gives offset 24, 3 or 4 gives 25, 5 gives 26,
									' and any other value ticks nothing.
									Select Case data2.Check
										'1～2 "確認口の不具合"
										Case 1, 2
											Creator.Pos(3, lytop + 24).Value = "■"
											'3～4 "腐食部の取り合い"
										Case 3, 4
											Creator.Pos(3, lytop + 25).Value = "■"
											'5 "オプション３設備「給水・給湯管」等のき損"
										Case 5
											Creator.Pos(3, lytop + 26).Value = "■"
									End Select
								Case "【１６】 オプション給排水設備・電気設備・ガス設備"
									Creator.Pos(3, lytop + 27).Value = "■"

								' Keys that have no row here, 【１４】 among them, get no column-3
								' mark but still get the result mark below.
								Case Else

							End Select
							' A result of 1 to 4 ticks column 18, 21, 24 or 32 on the slot's top
							' row. 0 (基本情報) and any other value tick nothing.
							Select Case CheckedPictures(entry.Key)
								Case 1
									Creator.Pos(18, lytop).Value = "■"
								Case 2
									Creator.Pos(21, lytop).Value = "■"
								Case 3
									Creator.Pos(24, lytop).Value = "■"
								Case 4
									Creator.Pos(32, lytop).Value = "■"
							End Select

							'■写真
							strimg = PhotoWeightSaving(NetPath & data2.FileName)

							Dim img As System.Drawing.Bitmap
							' An empty path from PhotoWeightSaving (the source file does not
							' exist) fails this check and uses the noimage resource, so every
							' selected photo still fills its frame.
							If System.IO.File.Exists(strimg) Then
								' Reading the bytes into a MemoryStream means the Bitmap does not
								' keep the thumbnail file itself open.
								img = New System.Drawing.Bitmap(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(strimg)))
							Else
								img = My.Resources.noimage
							End If
							' Fits the image into the rectangle from column 14, row lytop + 5 to
							' column 37, row lytop + 22. For the upper slot that is rows 6 to 23,
							' and for the lower slot rows 34 to 51.
							Creator.Pos(14, lytop + 5, 37, lytop + 22).Drawing.AddImage(img)

							' Both comments go on row lytop + 24 (row 25 or 53): the data comment
							' from column 15 and the input comment from column 30.
							Creator.Pos(15, lytop + 24).Value = data2.DataComment
							Creator.Pos(30, lytop + 24).Value = data2.InputComment
						End If
					Next
				Next

				' Removes the template sheet once all page copies exist. The copies are named from
				' 1 upward, so their names stay correct after the removal shifts positions. This
				' runs whenever AryH has entries, even when none of its photos was selected.
				Creator.DeleteSheet(iSheet, 1)
			End If

			RetValue = True

		Catch ex As Exception
			' Unlike the other sheet methods, this one tells the user about the failure: the
			' exception text is shown in a system-modal message box before False is returned.
			Dim ErrMsg As String = "写真台帳作成中に例外が発生しました。" & vbCrLf
			ErrMsg &= ex.Message
			MsgBox(ErrMsg, MsgBoxStyle.SystemModal)
			RetValue = False

		End Try

		Return RetValue

	End Function
	''' <summary>
	''' Makes a reduced copy of a photo for the report. The source is re-encoded as JPEG at quality
	''' 20 into thum_ plus the file name in the same folder, replacing any earlier copy, and that
	''' path is returned. A source that does not exist returns an empty string, which 写真シート turns
	''' into the placeholder image.
	''' </summary>
	Private Function PhotoWeightSaving(pPath As String) As String
		Dim RetValue As String = String.Empty
		Dim img As System.Drawing.Bitmap
		Dim sPath As String = String.Empty
		Dim sName As String = String.Empty

		'ファイル無し（未撮影）
		If System.IO.File.Exists(pPath) = False Then
			RetValue = String.Empty
		Else
			'ファイル有り（撮影済）
			img = New System.Drawing.Bitmap(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(pPath)))
			' The folder and the file name are split so the prefix can go in front of the name: a
			' photo p.jpg in folder X becomes X\thum_p.jpg.
			sPath = System.IO.Path.GetDirectoryName(pPath)
			sName = System.IO.Path.GetFileName(pPath)

			' Long selects the EncoderParameter overload that the GDI+ JPEG encoder reads as
			' quality on a 0 to 100 scale. 20 gives up detail in exchange for a much smaller file.
			Dim lQ As Long = 20
			Dim ieInfo As Imaging.ImageCodecInfo = Nothing
			Dim ac As Imaging.ImageCodecInfo
			' Finds the built-in JPEG encoder by its format GUID and stops at the first match.
			For Each ac In Imaging.ImageCodecInfo.GetImageEncoders
				If ac.FormatID = Imaging.ImageFormat.Jpeg.Guid Then
					ieInfo = ac
					Exit For
				End If
			Next
			'エンコーダーパラメーターの作成
			Dim ep As New Imaging.EncoderParameter( _
				System.Drawing.Imaging.Encoder.Quality, _
				lQ)
			' A single parameter slot, holding only the quality setting.
			Dim eps As New Imaging.EncoderParameters(1)
			eps.Param(0) = ep

			' Running the report again on the same photo rewrites the same thumbnail path, so
			' repeated runs do not pile up copies in the photo folder.
			RetValue = sPath & "\thum_" & sName

			' Save replaces an existing file of the same name with the newly encoded copy.
			' Written through a FileStream: GDI+ itself maps no \ separators under Mono.
			Using fs As New System.IO.FileStream(RetValue, System.IO.FileMode.Create)
				img.Save(fs, ieInfo, eps)
			End Using
		End If

		' Either the thumbnail path or an empty string; the caller checks whether the file exists
		' rather than checking for the empty value.
		Return RetValue

	End Function

End Class
