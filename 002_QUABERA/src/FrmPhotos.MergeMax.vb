' Merges the grid rows that are both visible and ticked in the selection column into one Photo and
' hands it to ResetValue. The click handler walks GrdvPhoto's rows in order and keeps a single
' running Photo. For each qualifying row it folds in the row's CheckState, the four direction
' flags and some of Check_1 to Check_4, which ones depending on the form's _Type, Bui and Insp.
' Each Check column goes through either UnionString or SelectMax, which take the running value and
' the row's cell, and the result replaces the field. _Type, Bui and Insp must already hold their
' values when the button is clicked, since they alone decide which columns are merged and how.
Imports ExcelCreator

Partial Public Class FrmPhotos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when btnMax is clicked. It reads the grid and the form fields _Type, Bui and Insp but
    ''' assigns none of them, and its only output is the Photo passed to ResetValue at the end.
    ''' </summary>
    Private Sub btnMax_Click(sender As Object, e As EventArgs) Handles btnMax.Click
        ' A fresh Photo is the accumulator: every merge below combines this running value with the
        ' current row's cell and stores the result back, so after the loop it holds the fold over
        ' all qualifying rows. If no row qualifies, it reaches ResetValue exactly as the
        ' constructor left it.
        Dim value As New Photo

        ' Cells are read by eCol, which follows the grid's column order: Check_1 to Check_4 are
        ' columns 11 to 14.
        For Each r As DataGridViewRow In GrdvPhoto.Rows
            ' Rows hidden in the grid are skipped before the selection cell is looked at, so a row
            ' that is ticked but not visible contributes nothing.
            If r.Visible = False Then Continue For

            ' Only an exact "✓" in the selection column counts; any other text, an empty cell or a
            ' different tick character leaves the row out of every merge.
            If r.Cells(eCol.選択).Value = "✓" Then
                ' CheckState is merged for every selected row before the type and part checks, so
                ' it is combined even when _Type, Bui or Insp match no case below. With selected
                ' rows R1 then R2 the result is SelectMax(SelectMax(start, R1), R2), the running
                ' value always being the first argument.
                value.CheckState = SelectMax(value.CheckState, r.Cells(eCol.CheckState).Value)

                ' Each direction flag is a running Or: once a selected row's cell converts to True
                ' the flag stays True for the rest of the loop, so cells True, False, False across
                ' three selected rows give True. Because Or does not short-circuit, CBool still
                ' runs on every selected row's cell, so a cell that cannot convert to Boolean
                ' raises an error even after the flag is already True.
                value.Check_e = value.Check_e Or CBool(r.Cells(eCol.Check_e).Value)
                value.Check_w = value.Check_w Or CBool(r.Cells(eCol.Check_w).Value)
                value.Check_s = value.Check_s Or CBool(r.Cells(eCol.Check_s).Value)
                value.Check_n = value.Check_n Or CBool(r.Cells(eCol.Check_n).Value)
                ' _Type picks one of two tables of part labels, and a type other than A or B skips
                ' all Check_1 to Check_4 merging. Some labels appear in both tables with the same
                ' text, so the same Bui can be merged differently depending on _Type.
                Select Case _Type

                    ' For example, Bui "【 １ 】 基礎(構造)" with Insp 1 merges Check_1 through
                    ' UnionString and Check_2 through SelectMax here, whereas the same label under
                    ' type B with Insp 1 merges Check_1 through SelectMax and leaves Check_2
                    ' alone.
                    Case clsConst.InputType.A
                        ' Bui is compared as exact text, including full-width brackets, digits and
                        ' spaces; a label differing by a single character matches no case, and the
                        ' row then adds only CheckState and the direction flags.
                        Select Case Me.Bui
                            Case "【 １ 】 基礎(構造)"
                                ' Insp selects which Check columns this part merges, and an Insp
                                ' value with no case here merges none of Check_1 to Check_4. In
                                ' this part Insp 1 and 2 merge the same two columns, Insp 3 also
                                ' folds Check_3 through SelectMax, and Insp 4 and 5 touch only
                                ' Check_1.
                                Select Case Insp
                                    Case 1
                                        ' UnionString receives the running field first and the
                                        ' row's cell second, and its result replaces the field.
                                        ' With selected rows R1 then R2 the final Check_1 is
                                        ' UnionString(UnionString(start, R1), R2).
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 2
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 3
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = SelectMax(value.Check_3, r.Cells(eCol.Check_3).Value)
                                    Case 4
                                        ' For Insp 4 and 5, Check_2 and Check_3 are never
                                        ' assigned, so they keep the values the new Photo started
                                        ' with.
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 5
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            ' The two inspections of this part differ in how Check_2 is merged:
                            ' Insp 1 passes it through UnionString on its own, while Insp 2 hands
                            ' Check_1 and Check_2 together to a single SelectMax call.
                            Case "【 ２ 】 床(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 2
                                        ' This four-argument SelectMax call stands as a statement,
                                        ' so no return value is stored, and whatever it
                                        ' contributes to value.Check_2 and value.Check_1 depends
                                        ' on how it treats the fields passed to it. The fields go
                                        ' first in the order Check_2, Check_1 and the cells follow
                                        ' in the same order, so reordering one pair without the
                                        ' other would pair each field with the wrong cell.
                                        SelectMax(value.Check_2, value.Check_1, r.Cells(eCol.Check_2).Value, r.Cells(eCol.Check_1).Value)
                                End Select
                            ' Insp 1 and 2 are identical here: all four Check columns go through
                            ' UnionString. This is the only part in either table that reads
                            ' Check_4.
                            Case "【 ３ 】 柱及び梁(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = UnionString(value.Check_3, r.Cells(eCol.Check_3).Value)
                                        value.Check_4 = UnionString(value.Check_4, r.Cells(eCol.Check_4).Value)
                                    Case 2
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = UnionString(value.Check_3, r.Cells(eCol.Check_3).Value)
                                        value.Check_4 = UnionString(value.Check_4, r.Cells(eCol.Check_4).Value)
                                End Select
                            ' Merges the same way as 【 １ 】: Insp 1 and 2 fold Check_1 and Check_2,
                            ' Insp 3 adds Check_3 through SelectMax, and Insp 4 and 5 fold only
                            ' Check_1.
                            Case "【 ４ 】 外壁１(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 2
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 3
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = SelectMax(value.Check_3, r.Cells(eCol.Check_3).Value)
                                    Case 4
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 5
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            ' Differs from 外壁１ in two places: Insp 3 merges only Check_1, while
                            ' Insp 4 also merges Check_2 through SelectMax.
                            Case "【 ４ 】 外壁２(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 2
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 3
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 4
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 5
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            ' Only Insp 1 is handled, folding Check_1 to Check_3 through
                            ' UnionString; any other Insp merges no Check column for this part.
                            Case "【 ５ 】 バルコニー(及び共用廊下)(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = UnionString(value.Check_3, r.Cells(eCol.Check_3).Value)
                                End Select
                            ' Same pattern as 【 １ 】 and 外壁１, so a change to how one of them merges
                            ' a column is not picked up by the others.
                            Case "【 ６ 】 内壁(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 2
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 3
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = SelectMax(value.Check_3, r.Cells(eCol.Check_3).Value)
                                    Case 4
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 5
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            ' Insp 1 merges three columns, with Check_2 and Check_3 through
                            ' SelectMax; Insp 2 and 3 merge only Check_1.
                            Case "【 ７ 】 天井(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = SelectMax(value.Check_3, r.Cells(eCol.Check_3).Value)
                                    Case 2
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 3
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            ' All eight inspections merge Check_1 and Check_2 through UnionString,
                            ' so any Insp from 1 to 8 gives the same result for a given set of
                            ' rows, and Insp 9 or higher merges neither.
                            Case "【 ８ 】 コンクリート圧縮強度(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 2
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 3
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 4
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 5
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 6
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 7
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 8
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                End Select
                            ' Insp 1 to 6 each fold Check_1 to Check_3 through UnionString.
                            Case "【 ９ 】 鉄筋探査(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = UnionString(value.Check_3, r.Cells(eCol.Check_3).Value)
                                    Case 2
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = UnionString(value.Check_3, r.Cells(eCol.Check_3).Value)
                                    Case 3
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = UnionString(value.Check_3, r.Cells(eCol.Check_3).Value)
                                    Case 4
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = UnionString(value.Check_3, r.Cells(eCol.Check_3).Value)
                                    Case 5
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = UnionString(value.Check_3, r.Cells(eCol.Check_3).Value)
                                    Case 6
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = UnionString(value.Check_3, r.Cells(eCol.Check_3).Value)
                                End Select
                            ' The parts 【１０】 to 【１３】 read few columns: here Insp 1 merges Check_1
                            ' and Check_2, Insp 2 only Check_1.
                            Case "【１０】 外壁(雨水)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 2
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            ' Only Insp 1 is handled, merging Check_1; for any other Insp this
                            ' part merges no Check column.
                            Case "【１１】 内壁(雨水)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            Case "【１２】 天井(雨水)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            Case "【１３】 屋根(雨水)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            ' Insp 1 to 5 all merge Check_1 alone through UnionString.
                            Case "【１５】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 2
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 3
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 4
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 5
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            ' Insp 1 folds three columns and Insp 2 two, all through UnionString.
                            ' This is the last type A part, and a label not listed in this table
                            ' leaves every Check column untouched.
                            Case "【１６】 オプション給排水設備・電気設備・ガス設備"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = UnionString(value.Check_3, r.Cells(eCol.Check_3).Value)
                                    Case 2
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                End Select
                        End Select

                    ' Type B lists its parts under its own numbering, and its cases are not in
                    ' numeric order (【１１】 comes last). This has no effect, because every label is
                    ' a distinct string and Select Case takes the exact match wherever it stands.
                    Case clsConst.InputType.B
                        Select Case Me.Bui
                            ' Unlike the same label under type A, this part merges Check_1 through
                            ' SelectMax, and Insp 3 adds Check_2 through SelectMax.
                            Case "【 １ 】 基礎(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = SelectMax(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 2
                                        value.Check_1 = SelectMax(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 3
                                        value.Check_1 = SelectMax(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    ' Insp 4 and 5 match but have empty bodies, so for them only
                                    ' CheckState and the direction flags merged above reach value.
                                    ' An unmatched Insp gives the same outcome.
                                    Case 4
                                    Case 5
                                End Select
                            ' Only Insp 1 is handled: Check_1 through UnionString and Check_2
                            ' through SelectMax.
                            Case "【 ２ 】 土台・床組(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                End Select
                            ' Insp 1 folds two columns, Insp 2 only Check_1, and Insp 3 hands both
                            ' columns to the four-argument SelectMax in the same way as type A's 【
                            ' ２ 】 Insp 2.
                            Case "【 ３ 】 床(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 2
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 3
                                        ' As elsewhere, the four-argument call's return value is
                                        ' not stored, and Check_2 comes before Check_1 in both the
                                        ' field pair and the cell pair.
                                        SelectMax(value.Check_2, value.Check_1, r.Cells(eCol.Check_2).Value, r.Cells(eCol.Check_1).Value)
                                End Select
                            ' Insp 1 and 3 merge the same way; Insp 2 uses the combined SelectMax
                            ' for Check_2 and Check_1; Insp 4 merges only Check_1.
                            Case "【 ４ 】 柱及び梁(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 2
                                        SelectMax(value.Check_2, value.Check_1, r.Cells(eCol.Check_2).Value, r.Cells(eCol.Check_1).Value)
                                    Case 3
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 4
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            ' Every inspection that merges here takes Check_1 through SelectMax,
                            ' while Insp 3, 5 and 6 match but merge no Check column.
                            Case "【 ５ 】 外壁及び軒裏(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = SelectMax(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 2
                                        value.Check_1 = SelectMax(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 3
                                    Case 4
                                        value.Check_1 = SelectMax(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 5
                                    Case 6
                                End Select
                            ' Only Insp 1 is handled, with Check_1 through SelectMax.
                            Case "【 ６ 】 バルコニー(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = SelectMax(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            ' Insp 2 relies on the combined four-argument SelectMax rather than on
                            ' separate assignments to Check_1 and Check_2.
                            Case "【 ７ 】 内壁(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 2
                                        SelectMax(value.Check_2, value.Check_1, r.Cells(eCol.Check_2).Value, r.Cells(eCol.Check_1).Value)
                                End Select
                            Case "【 ８ 】 天井(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            ' Only Insp 1 is handled: Check_1 through UnionString and Check_2
                            ' through SelectMax.
                            Case "【 ９ 】 小屋組(下屋部分を含む)(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                End Select
                            Case "【１０】 蟻害(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            ' Insp 1 and 2 mix both helpers: Check_1 and Check_3 go through
                            ' UnionString, while Check_2 goes through SelectMax.
                            Case "【１２】 鉄筋探査(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = UnionString(value.Check_3, r.Cells(eCol.Check_3).Value)
                                    Case 2
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = UnionString(value.Check_3, r.Cells(eCol.Check_3).Value)
                                End Select
                            ' Insp 1 and 2 merge identically, with Check_1 through UnionString and
                            ' Check_2 through SelectMax.
                            Case "【１３】 コンクリート圧縮強度(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                    Case 2
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = SelectMax(value.Check_2, r.Cells(eCol.Check_2).Value)
                                End Select
                            ' The parts 【１４】, 【１５】, 【１６】 and 【２０】 have only empty inspection
                            ' cases, so under them a selected row contributes just CheckState and
                            ' the direction flags.
                            Case "【１４】 外壁(雨水)"
                                Select Case Insp
                                    Case 1
                                    Case 2
                                End Select
                            Case "【１５】 軒裏(雨水)"
                                Select Case Insp
                                    Case 1
                                    Case 2
                                End Select
                            Case "【１６】 バルコニー(及び共用廊下)(雨水)"
                                Select Case Insp
                                    Case 1
                                End Select
                            ' 【１７】 to 【１９】 each merge Check_1 alone, and only for Insp 1.
                            Case "【１７】 内壁(雨水)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            Case "【１８】 天井(雨水)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            Case "【１９】 小屋組(雨水)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            Case "【２０】 屋根(雨水)"
                                Select Case Insp
                                    Case 1
                                    Case 2
                                End Select
                            ' Same column use as type A's 【１５】 option part: Insp 1 to 5 merge
                            ' Check_1 through UnionString.
                            Case "【２２】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 2
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 3
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 4
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                    Case 5
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                            ' Same layout as type A's 【１６】 option part: Insp 1 merges three
                            ' columns and Insp 2 two, all through UnionString.
                            Case "【２３】 オプション給排水設備・電気設備・ガス設備"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                        value.Check_3 = UnionString(value.Check_3, r.Cells(eCol.Check_3).Value)
                                    Case 2
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                        value.Check_2 = UnionString(value.Check_2, r.Cells(eCol.Check_2).Value)
                                End Select
                            ' Only Insp 1 is handled, merging Check_1 through UnionString.
                            Case "【１１】 腐朽等(構造)"
                                Select Case Insp
                                    Case 1
                                        value.Check_1 = UnionString(value.Check_1, r.Cells(eCol.Check_1).Value)
                                End Select
                        End Select

                End Select

            End If
        Next r

        ' ResetValue is called once after every row has been folded, even when no row was both
        ' visible and ticked. This handler reads the grid cells but writes none of them.
        ResetValue(value)
    End Sub
End Class
