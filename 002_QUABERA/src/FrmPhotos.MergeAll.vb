' Merges every visible, ticked row of the photo grid into one Photo and passes it to ResetValue.
' The click handler walks GrdvPhoto.Rows, skips hidden or unticked rows, and folds each remaining
' row's cells into the same Photo p, so p carries the running result from row to row. CheckState
' and the four direction flags are merged for every input type. Check_1 to Check_4 are merged only
' through the branch picked by the form's _Type, Bui and Insp members, none of which are read from
' the row. Within a branch each detail column goes through either UnionString or SelectMax, and
' that choice decides how the rows' values combine.
Partial Public Class FrmPhotos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes nothing from its arguments; the result comes from the grid plus _Type, Bui and Insp as
    ''' they stand at the click. Those three are not taken from the row, so one pass sends every
    ''' ticked row through the same branch whatever the row itself holds.
    ''' </summary>
    Private Sub btnAll_Click(sender As Object, e As EventArgs) Handles btnAll.Click
        ' p is the accumulator: every merge line passes the current p field back in together with
        ' the row's cell and stores the result in the same field. Whatever New Photo puts in a
        ' field is therefore the value the first ticked row is combined with. If no row passes the
        ' tests below, p reaches ResetValue exactly as New Photo left it.
        Dim p As New Photo
        ' Rows are visited in the order of the Rows collection, and that is the order in which
        ' SelectMax and UnionString receive values. A grid that was re-sorted before the click
        ' feeds them in the new order.
        For Each row As DataGridViewRow In GrdvPhoto.Rows
            ' Hidden rows are skipped even when their selection cell holds the tick, so a filter
            ' that hides rows also removes them from the merge.
            If Not row.Visible Then
                Continue For
            End If
            ' Only a cell whose value equals the tick character exactly counts as selected; an
            ' empty cell or any other text leaves the row out. The comparison is late-bound on the
            ' cell's Object value.
            If row.Cells(eCol.選択).Value = "✓" Then
                ' Cells are read by eCol, which follows the grid's column order: the detail
                ' columns Check_1 to Check_4 are columns 11 to 14.
                p.CheckState = SelectMax(p.CheckState, CStr(row.Cells(eCol.CheckState).Value))
                ' Each direction flag is an Or across the ticked rows: once one row gives True,
                ' the result stays True. Example: Check_e values False, True, False give True
                ' after the second row and keep it through the third. VB's Or evaluates both
                ' sides, so CBool runs on every ticked row's cell even after p is already True. An
                ' empty cell (Nothing) converts to False, while text that is not a Boolean makes
                ' CBool throw, which ends the merge before ResetValue is reached.
                p.Check_e = p.Check_e Or CBool(row.Cells(eCol.Check_e).Value)
                p.Check_w = p.Check_w Or CBool(row.Cells(eCol.Check_w).Value)
                p.Check_s = p.Check_s Or CBool(row.Cells(eCol.Check_s).Value)
                p.Check_n = p.Check_n Or CBool(row.Cells(eCol.Check_n).Value)

                ' Only InputType.A and InputType.B have detail rules. For any other _Type the loop
                ' still merges CheckState and the four flags, but Check_1 to Check_4 keep what New
                ' Photo gave them.
                Select Case _Type
                    '建物 
                    Case clsConst.InputType.A
                        ' 建物は【部位】で条件分岐
                        Select Case Bui
                            '【 １ 】 基礎(構造)
                            Case "【 １ 】 基礎(構造)"
                                '点検状況　短期一次以降
                                Select Case Insp
                                    '亀裂・破断・・・など
                                    Case 1
                                        ' Bui must match one of the Case strings as written,
                                        ' full-width brackets and spaces included. A Bui that
                                        ' matches none of them, or an Insp value with no Case,
                                        ' merges no detail column for that row. Here items 1 and 2
                                        ' both join Check_1 and Check_2 through UnionString, after
                                        ' CStr has turned each cell's Object into a String.
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        '傾き・沈下・・
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        '空隙・欠損・・
                                    Case 3
                                        ' Item 3 mixes helpers. Check_1 goes through UnionString,
                                        ' while Check_2 and Check_3 go through SelectMax, the same
                                        ' helper used for CheckState. To change one column's rule,
                                        ' swap the helper on that line only.
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = SelectMax(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = SelectMax(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))
                                        '基礎と土台の緊結・・
                                    Case 4
                                        ' Items 4 and 5 touch only Check_1. For these items
                                        ' Check_2 to Check_4 keep their starting values, even when
                                        ' the ticked rows hold text in those cells.
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                    Case 5
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '【 ２ 】 床(構造)
                            Case "【 ２ 】 床(構造)"
                                ' Both floor items join Check_1 and Check_2. Any other Insp value
                                ' leaves all detail columns alone.
                                Select Case Insp
                                    '変形・腰折れ・たわみ・床鳴り等・・
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        '剥離・磨耗・破断等・・
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                End Select
                                '【 ３ 】 柱及び梁(構造)
                            Case "【 ３ 】 柱及び梁(構造)"
                                ' This is the only A branch that reaches Check_4: both column and
                                ' beam items join all four detail columns.
                                Select Case Insp
                                    '撓み・割れ・傾斜・・・
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = UnionString(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))
                                        p.Check_4 = UnionString(p.Check_4, CStr(row.Cells(eCol.Check_4).Value))
                                        '心かぶりコンクリートの劣化等・・
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = UnionString(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))
                                        p.Check_4 = UnionString(p.Check_4, CStr(row.Cells(eCol.Check_4).Value))
                                End Select
                                '【 ４ 】 外壁１(構造)
                            Case "【 ４ 】 外壁１(構造)"
                                ' Exterior wall 1 follows the foundation branch item for item.
                                ' Items 1 and 2 join two columns, item 3 uses SelectMax for
                                ' Check_2 and Check_3, and items 4 and 5 touch only Check_1.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 3
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = SelectMax(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = SelectMax(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))
                                    Case 4
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                    Case 5
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '【 ４ 】 外壁２(構造)
                            Case "【 ４ 】 外壁２(構造)"
                                ' Exterior wall 2 starts with the same 【 ４ 】 prefix as wall 1 but
                                ' is a separate Case, and its rules differ. Item 3 joins only
                                ' Check_1, item 4 joins Check_1 and Check_2, and no item here uses
                                ' SelectMax.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 3
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                    Case 4
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 5
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '【 ５ 】 バルコニー(及び共用廊下)(構造)
                            Case "【 ５ 】 バルコニー(及び共用廊下)(構造)"
                                ' The balcony branch has one item, which joins Check_1 to Check_3.
                                ' Any other Insp value merges nothing here.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = UnionString(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))
                                End Select
                                '【 ６ 】 内壁(構造)
                            Case "【 ６ 】 内壁(構造)"
                                ' The interior wall branch repeats the foundation pattern,
                                ' including SelectMax for Check_2 and Check_3 at item 3.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 3
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = SelectMax(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = SelectMax(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))
                                    Case 4
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                    Case 5
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '【 ７ 】 天井(構造)
                            Case "【 ７ 】 天井(構造)"
                                ' In the ceiling branch the SelectMax pair sits at item 1 rather
                                ' than item 3. Items 2 and 3 touch only Check_1.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = SelectMax(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = SelectMax(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                    Case 3
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '【 ８ 】 コンクリート圧縮強度(構造)
                            Case "【 ８ 】 コンクリート圧縮強度(構造)"
                                ' All eight compressive-strength items apply the same rule: they
                                ' join Check_1 and Check_2 and leave Check_3 and Check_4 alone.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 3
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 4
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 5
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 6
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 7
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 8
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                End Select
                                '【 ９ 】 鉄筋探査(構造)
                            Case "【 ９ 】 鉄筋探査(構造)"
                                ' All six rebar items join Check_1 to Check_3 through UnionString;
                                ' none of them reaches Check_4.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = UnionString(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = UnionString(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))
                                    Case 3
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = UnionString(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))
                                    Case 4
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = UnionString(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))
                                    Case 5
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = UnionString(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))
                                    Case 6
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = UnionString(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))
                                End Select
                                '【１０】 外壁(雨水)
                            Case "【１０】 外壁(雨水)"
                                ' Item 1 of the exterior wall rainwater branch joins Check_1 and
                                ' Check_2, and item 2 joins only Check_1.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '【１１】 内壁(雨水)
                            Case "【１１】 内壁(雨水)"
                                ' The interior wall, ceiling and roof rainwater branches each have
                                ' one item, and each joins Check_1 only.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '【１２】 天井(雨水)
                            Case "【１２】 天井(雨水)"
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '【１３】 屋根(雨水)
                            Case "【１３】 屋根(雨水)"
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '【１５】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】
                            Case "【１５】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】"
                                ' All five piping items join Check_1 only.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                    Case 3
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                    Case 4
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                    Case 5
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '【１６】 オプション給排水設備・電気設備・ガス設備
                            Case "【１６】 オプション給排水設備・電気設備・ガス設備"
                                ' Item 1 joins Check_1 to Check_3, and item 2 joins Check_1 and
                                ' Check_2.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = UnionString(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                End Select
                        End Select
                    ' InputType.B has its own list of part strings. Some of them share text with
                    ' the A list, such as the foundation entry, but only _Type decides which list
                    ' is searched.
                    Case clsConst.InputType.B
                        ' 建物は【部位】で条件分岐
                        Select Case Bui
                            '1 基礎(構造)
                            Case "【 １ 】 基礎(構造)"
                                '点検状況　短期一次・短期一次フォロー
                                Select Case Insp
                                    '亀裂・破断
                                    Case 1
                                        ' Items 1 and 2 join only Check_1, whereas the A
                                        ' foundation items 1 and 2 also join Check_2.
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        '傾き・隙間・ゆか高さ
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        '基礎高さ・空隙・欠損
                                    Case 3
                                        ' Item 3 sends Check_1 as well as Check_2 through
                                        ' SelectMax, whereas A item 3 joins Check_1 through
                                        ' UnionString.
                                        p.Check_1 = SelectMax(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = SelectMax(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        '基礎と土台の緊結
                                    Case 4
                                    ' Item 4 (the Case above) and item 5 have empty bodies, so
                                    ' ticked rows under them merge only CheckState and the
                                    ' direction flags.
                                    Case 5

                                End Select
                                '2 土台・床組(構造)
                            Case "【 ２ 】 土台・床組(構造)"
                                ' The only sill and floor framing item joins Check_1 and Check_2.
                                Select Case Insp
                                    '土台の腐朽・蟻害
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))

                                End Select
                                '3 床(構造)
                            Case "【 ３ 】 床(構造)"
                                ' Items 1 and 3 join Check_1 and Check_2, while item 2 joins only
                                ' Check_1.
                                Select Case Insp
                                    '床の変形・たわみ・床鳴り等
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        '床下点検口の位置・大きさ
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        '剥離・磨耗・破断
                                    Case 3
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                End Select
                                '4 柱及び梁(構造)
                            Case "【 ４ 】 柱及び梁(構造)"
                                ' Items 1 to 3 join Check_1 and Check_2, and item 4 joins only
                                ' Check_1.
                                Select Case Insp
                                    '柱の傾斜・浮き上がり・欠損等
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    '柱・梁の断面・母屋のズレ
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        '梁の腐朽・割れ・歪み・たわみ等
                                    Case 3
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 4
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '5 外壁及び軒裏(構造)
                            Case "【 ５ 】 外壁及び軒裏(構造)"
                                ' Items 1, 2 and 4 merge only into Check_1. Items 3, 5 and 6 have
                                ' empty bodies, since the lines inside them are comments.
                                Select Case Insp
                                    '壁体など全体の歪み
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                    '筋交い・火打ち
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        '胴差し・窓台の腐朽等・すじかい端部破損められていない
                                    Case 3
                                        '胴差し・窓台・軒桁の腐朽等
                                    Case 4
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        '胴差し・窓台・軒桁の腐朽等
                                    Case 5
                                    Case 6
                                        '胴差し・窓台・軒桁の腐朽等
                                End Select
                                '6 バルコニー(構造)
                            Case "【 ６ 】 バルコニー(構造)"
                                ' The single balcony item joins Check_1 only.
                                Select Case Insp
                                    '片持梁及び妻梁の腐朽・破断等
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '7 内壁(構造)
                            Case "【 ７ 】 内壁(構造)"
                                ' Both interior wall items join Check_1 and Check_2.
                                Select Case Insp
                                    '内壁全体の歪み
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                End Select
                                '8 天井(構造)
                            Case "【 ８ 】 天井(構造)"
                                ' The single ceiling item joins Check_1 only.
                                Select Case Insp
                                    '天井面歪み・はがれ落ちそうな
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '9 小屋組(下屋部分を含む)(構造)
                            Case "【 ９ 】 小屋組(下屋部分を含む)(構造)"
                                ' The single roof framing item joins Check_1 and Check_2.
                                Select Case Insp
                                    '小屋束など束石の腐朽・沈下
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                End Select
                                '10 蟻害(構造)
                            Case "【１０】 蟻害(構造)"
                                ' Item 1 of the termite branch joins Check_1 only.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '12 鉄筋探査(構造)
                            Case "【１２】 鉄筋探査(構造)"
                                ' Both rebar items join Check_1 to Check_3, as in A. No B branch
                                ' reaches Check_4, so under B that column always keeps its
                                ' starting value.
                                Select Case Insp
                                    '鉄筋コンクリート基礎の全数探査
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = UnionString(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))
                                        '鉄筋コンクリート造(RC)柱・梁の全数探査
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = UnionString(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))

                                End Select

                                '13 コンクリート圧縮強度(構造)
                            Case "【１３】 コンクリート圧縮強度(構造)"
                                ' Both compressive-strength items join Check_1 and Check_2.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                End Select
                                '14 外壁(雨水)
                            Case "【１４】 外壁(雨水)"
                                ' In this branch and the eaves and balcony rainwater branches
                                ' below, every Case body is empty. Ticked rows for these parts
                                ' therefore merge only CheckState and the flags.
                                Select Case Insp
                                    '胴差し・窓台・出窓の劣化等
                                    Case 1
                                        '外壁(マンションは外壁以外のベランダ手すりなど立て具合不具合、開閉不具合）
                                    Case 2

                                End Select
                                '15 軒裏(雨水)
                            Case "【１５】 軒裏(雨水)"
                                Select Case Insp
                                    '軒裏などからいきなり雨水浸入
                                    Case 1
                                        '軒樋から外壁に雨水漏れ
                                    Case 2

                                End Select
                                '16 バルコニー(及び共用廊下)(雨水)
                            Case "【１６】 バルコニー(及び共用廊下)(雨水)"
                                Select Case Insp
                                    'バルコニー等の室内への雨水あふれ・浸入
                                    Case 1

                                End Select
                                '17 内壁(雨水)
                            Case "【１７】 内壁(雨水)"
                                ' The interior wall, ceiling and roof framing rainwater branches
                                ' each have one item, and each joins Check_1 only.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '18 天井(雨水)
                            Case "【１８】 天井(雨水)"
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '19 小屋組(雨水)
                            Case "【１９】 小屋組(雨水)"
                                Select Case Insp
                                    '雨漏り跡・滴り
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '20 屋根(雨水)
                            Case "【２０】 屋根(雨水)"
                                ' Both roof items have empty bodies and merge no detail column.
                                Select Case Insp
                                    '屋根瓦と屋根仕上材との緊結ないし屋根瓦の固定・葺材の劣化等
                                    Case 1
                                        '屋根瓦と屋根仕上材の隙間、ズレ破損
                                    Case 2

                                End Select
                                '22 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】
                            Case "【２２】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】"
                                ' All five piping items join Check_1 only, as in the A piping
                                ' branch.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                    Case 3
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                    Case 4
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                    Case 5
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                                '23 オプション給排水設備・電気設備・ガス設備
                            Case "【２３】 オプション給排水設備・電気設備・ガス設備"
                                ' Same rule as the A equipment branch: item 1 joins Check_1 to
                                ' Check_3, and item 2 joins Check_1 and Check_2.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                        p.Check_3 = UnionString(p.Check_3, CStr(row.Cells(eCol.Check_3).Value))
                                    Case 2
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                        p.Check_2 = UnionString(p.Check_2, CStr(row.Cells(eCol.Check_2).Value))
                                End Select
                                '11 腐朽等(構造)
                            Case "【１１】 腐朽等(構造)"
                                ' This Case comes after 【２３】 in the list, but each Case string is
                                ' different, so where it sits does not change when it is taken.
                                Select Case Insp
                                    Case 1
                                        p.Check_1 = UnionString(p.Check_1, CStr(row.Cells(eCol.Check_1).Value))
                                End Select
                        End Select
                End Select

            End If
        Next

        ' ResetValue receives the merged Photo once, after every row has been read, so it never
        ' sees a partial result. It is reached only when no CBool conversion above has thrown.
        ResetValue(p)

    End Sub


End Class
