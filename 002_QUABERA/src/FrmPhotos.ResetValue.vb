Option Explicit On
Imports System.Windows.Forms

Partial Public Class FrmPhotos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 画面フィールドの値を設定項目にリセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResetValue(pPhoto As Photo)

        'ﾃﾞｰﾀｸﾗｽに格納
        For Each m As cldBase In tgFrmList.Values
            ' Every section form writes its screen values into _Data before any photo value is
            ' copied. Saving first means _Data holds all current screen input, the photo values
            ' are applied on top of it, and no later save overwrites them with the old screen
            ' state.
            m.Save(_Data)
        Next


        ' Only input types A and B are handled. For any other _Type nothing is copied, but the
        ' forms are still saved and the current section is still reloaded.
        Select Case _Type
            ' Insp is the form field set from the category combo, not the photo's own Check, so
            ' the photo's values go to whichever item is currently filtered. With Insp 0 (the 全て
            ' view) no inner case matches and nothing is copied. Type A has no case for 基本情報 or
            ' the seismic-documents label, and CreateSelInsp gives those labels no items beyond
            ' 全て.
            Case clsConst.InputType.A
                ' Bui is matched as an exact string, including full-width brackets, digits and
                ' spaces. A label that differs by one character matches no case and the photo
                ' values are dropped without error. Bui is also the key used for the reload at the
                ' end, so each literal must match that key character for character.
                Select Case Bui
                    ' Five items, Insp 1 to 5, matching the five category entries CreateSelInsp
                    ' lists for this label. Check1 of A01 is never written from a photo.
                    Case "【 １ 】 基礎(構造)"
                        ' Insp is the item number within the section, counting from 1, and it is
                        ' not the check number. Here Insp n fills Check(n+1), so Insp 4 goes to
                        ' Check5. An Insp value with no case leaves the record unchanged.
                        Select Case Insp
                            ' Example: a photo filtered under 調査項目（1） copies CheckState, Check_1
                            ' and Check_2 into Check2, Check2_a and Check2_b, and its Check_3 is
                            ' ignored.
                            Case 1
                                ' CheckState goes to the item's main check, and Check_1, Check_2
                                ' and so on go to its sub-checks in order. When an item has fewer
                                ' sub-checks, the photo's later Check_ values are not copied.
                                _Data.A01.Check2 = pPhoto.CheckState
                                _Data.A01.Check2_a = pPhoto.Check_1
                                _Data.A01.Check2_b = pPhoto.Check_2
                            Case 2
                                _Data.A01.Check3 = pPhoto.CheckState
                                _Data.A01.Check3_a = pPhoto.Check_1
                                _Data.A01.Check3_b = pPhoto.Check_2
                            ' Item 3 is the only foundation item with three sub-checks, so only
                            ' this case reads Check_3, into Check4_c.
                            Case 3
                                _Data.A01.Check4 = pPhoto.CheckState
                                _Data.A01.Check4_a = pPhoto.Check_1
                                _Data.A01.Check4_b = pPhoto.Check_2
                                _Data.A01.Check4_c = pPhoto.Check_3
                            ' Items 4 and 5 take a single sub-check, so Check_2 and later photo
                            ' values are dropped for them.
                            Case 4
                                _Data.A01.Check5 = pPhoto.CheckState
                                _Data.A01.Check5_a = pPhoto.Check_1
                            Case 5
                                _Data.A01.Check6 = pPhoto.CheckState
                                _Data.A01.Check6_a = pPhoto.Check_1
                        End Select
                    ' No offset here: Insp n fills Check n. Item 1 writes the numbered fields _a1
                    ' and _a2 and item 2 writes the lettered _a and _b, but both read Check_1 and
                    ' then Check_2.
                    Case "【 ２ 】 床(構造)"
                        Select Case Insp
                            Case 1
                                _Data.A02.Check1 = pPhoto.CheckState
                                _Data.A02.Check1_a1 = pPhoto.Check_1
                                _Data.A02.Check1_a2 = pPhoto.Check_2

                            Case 2
                                _Data.A02.Check2 = pPhoto.CheckState
                                _Data.A02.Check2_a = pPhoto.Check_1
                                _Data.A02.Check2_b = pPhoto.Check_2
                        End Select

                    ' Two items with no offset, Insp 1 to Check1 and Insp 2 to Check2. Each has
                    ' four numbered sub-fields, _a1 to _a4, fed from Check_1 to Check_4 in order.
                    Case "【 ３ 】 柱及び梁(構造)"
                        Select Case Insp
                            Case 1
                                _Data.A03.Check1 = pPhoto.CheckState
                                _Data.A03.Check1_a1 = pPhoto.Check_1
                                _Data.A03.Check1_a2 = pPhoto.Check_2
                                _Data.A03.Check1_a3 = pPhoto.Check_3
                                ' Check_4 is read only here and in the next item. Everywhere else
                                ' a fourth photo sub-check is not copied.
                                _Data.A03.Check1_a4 = pPhoto.Check_4     'H28.09.27

                            Case 2
                                _Data.A03.Check2 = pPhoto.CheckState
                                _Data.A03.Check2_a1 = pPhoto.Check_1
                                _Data.A03.Check2_a2 = pPhoto.Check_2
                                _Data.A03.Check2_a3 = pPhoto.Check_3
                                _Data.A03.Check2_a4 = pPhoto.Check_4     'H28.09.27
                        End Select
                    ' The item layout matches the foundation section: two sub-checks for items 1
                    ' and 2, three for item 3 and one each for items 4 and 5.
                    Case "【 ４ 】 外壁１(構造)"
                        Select Case Insp
                            Case 1
                                ' As in the foundation section, Insp n fills Check(n+1), so Insp 5
                                ' goes to Check6.
                                _Data.A04_1.Check2 = pPhoto.CheckState
                                _Data.A04_1.Check2_a = pPhoto.Check_1
                                _Data.A04_1.Check2_b = pPhoto.Check_2
                            Case 2
                                _Data.A04_1.Check3 = pPhoto.CheckState
                                _Data.A04_1.Check3_a = pPhoto.Check_1
                                _Data.A04_1.Check3_b = pPhoto.Check_2
                            Case 3
                                _Data.A04_1.Check4 = pPhoto.CheckState
                                _Data.A04_1.Check4_a = pPhoto.Check_1
                                _Data.A04_1.Check4_b = pPhoto.Check_2
                                _Data.A04_1.Check4_c = pPhoto.Check_3
                            Case 4
                                _Data.A04_1.Check5 = pPhoto.CheckState
                                _Data.A04_1.Check5_a = pPhoto.Check_1
                            Case 5
                                _Data.A04_1.Check6 = pPhoto.CheckState
                                _Data.A04_1.Check6_a = pPhoto.Check_1
                        End Select
                    ' Both wall labels carry the number ４, and only the digit after 外壁 tells A04_1
                    ' from A04_2. The offset differs too: here Insp n fills Check n, so Insp 3
                    ' goes to Check3.
                    Case "【 ４ 】 外壁２(構造)"
                        ' Items 3 and 5 take one sub-check and items 1, 2 and 4 take two. The
                        ' layout differs from 外壁１ although both have five items.
                        Select Case Insp
                            Case 1
                                _Data.A04_2.Check1 = pPhoto.CheckState
                                _Data.A04_2.Check1_a = pPhoto.Check_1
                                _Data.A04_2.Check1_b = pPhoto.Check_2
                            Case 2
                                _Data.A04_2.Check2 = pPhoto.CheckState
                                _Data.A04_2.Check2_a = pPhoto.Check_1
                                _Data.A04_2.Check2_b = pPhoto.Check_2
                            Case 3
                                _Data.A04_2.Check3 = pPhoto.CheckState
                                _Data.A04_2.Check3_a = pPhoto.Check_1
                            Case 4
                                _Data.A04_2.Check4 = pPhoto.CheckState
                                _Data.A04_2.Check4_a = pPhoto.Check_1
                                _Data.A04_2.Check4_b = pPhoto.Check_2
                            Case 5
                                _Data.A04_2.Check5 = pPhoto.CheckState
                                _Data.A04_2.Check5_a = pPhoto.Check_1
                        End Select
                    ' A single item whose three numbered sub-fields take Check_1 to Check_3. Any
                    ' Insp other than 1 copies nothing.
                    Case "【 ５ 】 バルコニー(及び共用廊下)(構造)"
                        Select Case Insp
                            Case 1
                                _Data.A05.Check1 = pPhoto.CheckState
                                _Data.A05.Check1_a1 = pPhoto.Check_1
                                _Data.A05.Check1_a2 = pPhoto.Check_2
                                _Data.A05.Check1_a3 = pPhoto.Check_3
                        End Select
                    ' Insp n fills Check n for n from 1 to 5. Item 3 is the only one with a third
                    ' sub-check, Check3_c from Check_3.
                    Case "【 ６ 】 内壁(構造)"
                        Select Case Insp
                            Case 1
                                _Data.A06.Check1 = pPhoto.CheckState
                                _Data.A06.Check1_a = pPhoto.Check_1
                                _Data.A06.Check1_b = pPhoto.Check_2
                            Case 2
                                _Data.A06.Check2 = pPhoto.CheckState
                                _Data.A06.Check2_a = pPhoto.Check_1
                                _Data.A06.Check2_b = pPhoto.Check_2
                            Case 3
                                _Data.A06.Check3 = pPhoto.CheckState
                                _Data.A06.Check3_a = pPhoto.Check_1
                                _Data.A06.Check3_b = pPhoto.Check_2
                                _Data.A06.Check3_c = pPhoto.Check_3
                            Case 4
                                _Data.A06.Check4 = pPhoto.CheckState
                                _Data.A06.Check4_a = pPhoto.Check_1
                            Case 5
                                _Data.A06.Check5 = pPhoto.CheckState
                                _Data.A06.Check5_a = pPhoto.Check_1
                        End Select
                    ' Three items with no offset. Item 1 takes three sub-checks, _a to _c from
                    ' Check_1 to Check_3, and items 2 and 3 take only Check_1.
                    Case "【 ７ 】 天井(構造)"
                        Select Case Insp
                            Case 1
                                _Data.A07.Check1 = pPhoto.CheckState
                                _Data.A07.Check1_a = pPhoto.Check_1
                                _Data.A07.Check1_b = pPhoto.Check_2
                                _Data.A07.Check1_c = pPhoto.Check_3
                            Case 2
                                _Data.A07.Check2 = pPhoto.CheckState
                                _Data.A07.Check2_a = pPhoto.Check_1
                            Case 3
                                _Data.A07.Check3 = pPhoto.CheckState
                                _Data.A07.Check3_a = pPhoto.Check_1
                        End Select

                    ' In this section Insp is offset by 3: Insp 1 fills Check4 and Insp 8 fills
                    ' Check11.
                    Case "【 ８ 】 コンクリート圧縮強度(構造)"
                        ' Every item has the same pair of fields: the location from Check_1 and _a
                        ' from Check_2. Check_3 and later are never read. Example: Insp 5 writes
                        ' Check8, Check8_loc and Check8_a.
                        Select Case Insp
                            Case 1
                                _Data.A08.Check4 = pPhoto.CheckState
                                ' Check_1 goes to the _loc field and Check_2 to _a. The photo's
                                ' sub-check numbering is therefore one place later than in
                                ' sections without a location field.
                                _Data.A08.Check4_loc = pPhoto.Check_1
                                _Data.A08.Check4_a = pPhoto.Check_2
                            Case 2
                                _Data.A08.Check5 = pPhoto.CheckState
                                _Data.A08.Check5_loc = pPhoto.Check_1
                                _Data.A08.Check5_a = pPhoto.Check_2
                            Case 3
                                _Data.A08.Check6 = pPhoto.CheckState
                                _Data.A08.Check6_loc = pPhoto.Check_1
                                _Data.A08.Check6_a = pPhoto.Check_2
                            Case 4
                                _Data.A08.Check7 = pPhoto.CheckState
                                _Data.A08.Check7_loc = pPhoto.Check_1
                                _Data.A08.Check7_a = pPhoto.Check_2
                            Case 5
                                _Data.A08.Check8 = pPhoto.CheckState
                                _Data.A08.Check8_loc = pPhoto.Check_1
                                _Data.A08.Check8_a = pPhoto.Check_2
                            Case 6
                                _Data.A08.Check9 = pPhoto.CheckState
                                _Data.A08.Check9_loc = pPhoto.Check_1
                                _Data.A08.Check9_a = pPhoto.Check_2
                            Case 7
                                _Data.A08.Check10 = pPhoto.CheckState
                                _Data.A08.Check10_loc = pPhoto.Check_1
                                _Data.A08.Check10_a = pPhoto.Check_2
                            Case 8
                                _Data.A08.Check11 = pPhoto.CheckState
                                _Data.A08.Check11_loc = pPhoto.Check_1
                                _Data.A08.Check11_a = pPhoto.Check_2
                        End Select

                    Case "【 ９ 】 鉄筋探査(構造)"
                        Select Case Insp
                            Case 1
                                _Data.A09.Check2 = pPhoto.CheckState
                                ' Check_1 goes to the location, and Check_2 and Check_3 go to _1a
                                ' and _2a. Insp n fills Check(n+1), up to Insp 6 filling Check7.
                                _Data.A09.Check2_loc = pPhoto.Check_1
                                _Data.A09.Check2_1a = pPhoto.Check_2
                                _Data.A09.Check2_2a = pPhoto.Check_3
                            Case 2
                                _Data.A09.Check3 = pPhoto.CheckState
                                _Data.A09.Check3_loc = pPhoto.Check_1
                                _Data.A09.Check3_1a = pPhoto.Check_2
                                _Data.A09.Check3_2a = pPhoto.Check_3
                            Case 3
                                _Data.A09.Check4 = pPhoto.CheckState
                                _Data.A09.Check4_loc = pPhoto.Check_1
                                _Data.A09.Check4_1a = pPhoto.Check_2
                                _Data.A09.Check4_2a = pPhoto.Check_3
                            Case 4
                                _Data.A09.Check5 = pPhoto.CheckState
                                _Data.A09.Check5_loc = pPhoto.Check_1
                                _Data.A09.Check5_1a = pPhoto.Check_2
                                _Data.A09.Check5_2a = pPhoto.Check_3
                            Case 5
                                _Data.A09.Check6 = pPhoto.CheckState
                                _Data.A09.Check6_loc = pPhoto.Check_1
                                _Data.A09.Check6_1a = pPhoto.Check_2
                                _Data.A09.Check6_2a = pPhoto.Check_3
                            ' Insp 6 is the last item, matching the six entries CreateSelInsp
                            ' lists for this label. A larger Insp matches no case and copies
                            ' nothing.
                            Case 6
                                _Data.A09.Check7 = pPhoto.CheckState
                                _Data.A09.Check7_loc = pPhoto.Check_1
                                _Data.A09.Check7_1a = pPhoto.Check_2
                                _Data.A09.Check7_2a = pPhoto.Check_3
                        End Select

                    ' No offset. Item 1 writes the numbered _a1 and _a2 from Check_1 and Check_2,
                    ' and item 2 writes only _a from Check_1.
                    Case "【１０】 外壁(雨水)"
                        Select Case Insp
                            Case 1
                                _Data.A10.Check1 = pPhoto.CheckState
                                _Data.A10.Check1_a1 = pPhoto.Check_1
                                _Data.A10.Check1_a2 = pPhoto.Check_2
                            Case 2
                                _Data.A10.Check2 = pPhoto.CheckState
                                _Data.A10.Check2_a = pPhoto.Check_1
                        End Select

                    ' One item: Insp 1 fills Check1 and Check1_a, and a second photo sub-check is
                    ' not copied.
                    Case "【１１】 内壁(雨水)"
                        Select Case Insp
                            Case 1
                                _Data.A11.Check1 = pPhoto.CheckState
                                _Data.A11.Check1_a = pPhoto.Check_1
                        End Select
                    ' Same single-item layout as the rain inner-wall section: Check1 from
                    ' CheckState and Check1_a from Check_1.
                    Case "【１２】 天井(雨水)"
                        Select Case Insp
                            Case 1
                                _Data.A12.Check1 = pPhoto.CheckState
                                _Data.A12.Check1_a = pPhoto.Check_1
                        End Select
                    Case "【１３】 屋根(雨水)"
                        Select Case Insp
                            Case 1
                                ' Only Check4 of this section is fed from a photo, and Insp 1 maps
                                ' straight to it.
                                _Data.A13.Check4 = pPhoto.CheckState
                                _Data.A13.Check4_a = pPhoto.Check_1
                        End Select
                    ' The label number and the data member differ: 【１５】 is stored in A16 and 【１６】
                    ' in A17. Matching is by label text, so renumbering a label means editing only
                    ' the Case string, not the member written.
                    Case "【１５】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】"
                        ' Five items with no offset, each taking one sub-check from Check_1.
                        ' Example: Insp 4 writes Check4 and Check4_a.
                        Select Case Insp
                            Case 1
                                _Data.A16.Check1 = pPhoto.CheckState
                                _Data.A16.Check1_a = pPhoto.Check_1
                            Case 2
                                _Data.A16.Check2 = pPhoto.CheckState
                                _Data.A16.Check2_a = pPhoto.Check_1
                            Case 3
                                _Data.A16.Check3 = pPhoto.CheckState
                                _Data.A16.Check3_a = pPhoto.Check_1
                            Case 4
                                _Data.A16.Check4 = pPhoto.CheckState
                                _Data.A16.Check4_a = pPhoto.Check_1
                            Case 5
                                _Data.A16.Check5 = pPhoto.CheckState
                                _Data.A16.Check5_a = pPhoto.Check_1
                        End Select

                    Case "【１６】 オプション給排水設備・電気設備・ガス設備"
                        Select Case Insp
                            Case 1
                                _Data.A17.Check1 = pPhoto.CheckState
                                ' Check1 has a location field and Check2 has none. Check_1 is
                                ' therefore the location for Insp 1 but the first sub-check for
                                ' Insp 2.
                                _Data.A17.Check1_loc = pPhoto.Check_1
                                _Data.A17.Check1_a = pPhoto.Check_2
                                _Data.A17.Check1_b = pPhoto.Check_3
                            ' Because this item has no location field, it reads Check_1 and
                            ' Check_2, one place earlier than item 1.
                            Case 2
                                _Data.A17.Check2 = pPhoto.CheckState
                                _Data.A17.Check2_a = pPhoto.Check_1
                                _Data.A17.Check2_b = pPhoto.Check_2
                        End Select
                End Select
            ' Type B items can carry four directional sub-checks. These come from Check_e,
            ' Check_w, Check_s and Check_n, not from the numbered Check_ values.
            Case clsConst.InputType.B
                ' Type B has no case for 基本情報 or the seismic-documents label, so photos of those
                ' parts never copy values. CreateSelInsp lists only 全て for them.
                Select Case Bui
                    Case "【 １ 】 基礎(構造)"
                        Select Case Insp
                            Case 1
                                _Data.B01.Check2 = pPhoto.CheckState
                                ' Once the directions are taken, the numbered photo values move
                                ' down: Check_1 fills _b, and for Insp 3 Check_2 fills Check4_c.
                                ' Insp n again fills Check(n+1).
                                _Data.B01.Check2_a_E = pPhoto.Check_e
                                _Data.B01.Check2_a_W = pPhoto.Check_w
                                _Data.B01.Check2_a_S = pPhoto.Check_s
                                _Data.B01.Check2_a_N = pPhoto.Check_n
                                _Data.B01.Check2_b = pPhoto.Check_1
                            Case 2
                                _Data.B01.Check3 = pPhoto.CheckState
                                _Data.B01.Check3_a_E = pPhoto.Check_e
                                _Data.B01.Check3_a_W = pPhoto.Check_w
                                _Data.B01.Check3_a_S = pPhoto.Check_s
                                _Data.B01.Check3_a_N = pPhoto.Check_n
                                _Data.B01.Check3_b = pPhoto.Check_1
                            ' Item 3 is the only foundation item with a _c field, so only this
                            ' case reads Check_2.
                            Case 3
                                _Data.B01.Check4 = pPhoto.CheckState
                                _Data.B01.Check4_a_E = pPhoto.Check_e
                                _Data.B01.Check4_a_W = pPhoto.Check_w
                                _Data.B01.Check4_a_S = pPhoto.Check_s
                                _Data.B01.Check4_a_N = pPhoto.Check_n
                                _Data.B01.Check4_b = pPhoto.Check_1
                                _Data.B01.Check4_c = pPhoto.Check_2
                            ' Items 4 and 5 carry directions only, so no numbered photo value is
                            ' copied for them.
                            Case 4
                                _Data.B01.Check5 = pPhoto.CheckState
                                _Data.B01.Check5_a_E = pPhoto.Check_e
                                _Data.B01.Check5_a_W = pPhoto.Check_w
                                _Data.B01.Check5_a_S = pPhoto.Check_s
                                _Data.B01.Check5_a_N = pPhoto.Check_n
                            Case 5
                                _Data.B01.Check6 = pPhoto.CheckState
                                _Data.B01.Check6_a_E = pPhoto.Check_e
                                _Data.B01.Check6_a_W = pPhoto.Check_w
                                _Data.B01.Check6_a_S = pPhoto.Check_s
                                _Data.B01.Check6_a_N = pPhoto.Check_n
                        End Select
                    ' Sections without directional fields use the numbered Check_ values from
                    ' Check_1, as in type A.
                    Case "【 ２ 】 土台・床組(構造)"
                        Select Case Insp
                            Case 1
                                _Data.B02.Check1 = pPhoto.CheckState
                                _Data.B02.Check1_a = pPhoto.Check_1
                                _Data.B02.Check1_b = pPhoto.Check_2
                        End Select
                    ' No offset. Item 2 takes one sub-check, and items 1 and 3 take two from
                    ' Check_1 and Check_2.
                    Case "【 ３ 】 床(構造)"
                        Select Case Insp
                            Case 1
                                _Data.B03.Check1 = pPhoto.CheckState
                                _Data.B03.Check1_a = pPhoto.Check_1
                                _Data.B03.Check1_b = pPhoto.Check_2
                            Case 2
                                _Data.B03.Check2 = pPhoto.CheckState
                                _Data.B03.Check2_a = pPhoto.Check_1
                            Case 3
                                _Data.B03.Check3 = pPhoto.CheckState
                                _Data.B03.Check3_a = pPhoto.Check_1
                                _Data.B03.Check3_b = pPhoto.Check_2
                        End Select
                    ' Four items with no offset. Items 1 to 3 take _a and _b, and item 4 takes
                    ' only _a from Check_1.
                    Case "【 ４ 】 柱及び梁(構造)"
                        Select Case Insp
                            Case 1
                                _Data.B04.Check1 = pPhoto.CheckState
                                _Data.B04.Check1_a = pPhoto.Check_1
                                _Data.B04.Check1_b = pPhoto.Check_2
                            Case 2
                                _Data.B04.Check2 = pPhoto.CheckState
                                _Data.B04.Check2_a = pPhoto.Check_1
                                _Data.B04.Check2_b = pPhoto.Check_2
                            Case 3
                                _Data.B04.Check3 = pPhoto.CheckState
                                _Data.B04.Check3_a = pPhoto.Check_1
                                _Data.B04.Check3_b = pPhoto.Check_2
                            Case 4
                                _Data.B04.Check4 = pPhoto.CheckState
                                _Data.B04.Check4_a = pPhoto.Check_1
                        End Select
                    Case "【 ５ 】 外壁及び軒裏(構造)"
                        Select Case Insp
                            Case 1
                                ' As in the foundation section, Insp n fills Check(n+1). Insp 3, 5
                                ' and 6 have directions only, so Check_1 is not copied for them.
                                _Data.B05.Check2 = pPhoto.CheckState
                                _Data.B05.Check2_a_E = pPhoto.Check_e
                                _Data.B05.Check2_a_W = pPhoto.Check_w
                                _Data.B05.Check2_a_S = pPhoto.Check_s
                                _Data.B05.Check2_a_N = pPhoto.Check_n
                                _Data.B05.Check2_b = pPhoto.Check_1
                            Case 2
                                _Data.B05.Check3 = pPhoto.CheckState
                                _Data.B05.Check3_a_E = pPhoto.Check_e
                                _Data.B05.Check3_a_W = pPhoto.Check_w
                                _Data.B05.Check3_a_S = pPhoto.Check_s
                                _Data.B05.Check3_a_N = pPhoto.Check_n
                                _Data.B05.Check3_b = pPhoto.Check_1
                            Case 3
                                _Data.B05.Check4 = pPhoto.CheckState
                                _Data.B05.Check4_a_E = pPhoto.Check_e
                                _Data.B05.Check4_a_W = pPhoto.Check_w
                                _Data.B05.Check4_a_S = pPhoto.Check_s
                                _Data.B05.Check4_a_N = pPhoto.Check_n

                            Case 4
                                _Data.B05.Check5 = pPhoto.CheckState
                                _Data.B05.Check5_a_E = pPhoto.Check_e
                                _Data.B05.Check5_a_W = pPhoto.Check_w
                                _Data.B05.Check5_a_S = pPhoto.Check_s
                                _Data.B05.Check5_a_N = pPhoto.Check_n
                                _Data.B05.Check5_b = pPhoto.Check_1
                            Case 5
                                _Data.B05.Check6 = pPhoto.CheckState
                                _Data.B05.Check6_a_E = pPhoto.Check_e
                                _Data.B05.Check6_a_W = pPhoto.Check_w
                                _Data.B05.Check6_a_S = pPhoto.Check_s
                                _Data.B05.Check6_a_N = pPhoto.Check_n
                            Case 6
                                _Data.B05.Check7 = pPhoto.CheckState
                                _Data.B05.Check7_a_E = pPhoto.Check_e
                                _Data.B05.Check7_a_W = pPhoto.Check_w
                                _Data.B05.Check7_a_S = pPhoto.Check_s
                                _Data.B05.Check7_a_N = pPhoto.Check_n
                        End Select
                    ' The single balcony item combines the four directions with one numbered
                    ' value, Check_1 into Check1_b, as the first foundation items do.
                    Case "【 ６ 】 バルコニー(構造)"
                        Select Case Insp
                            Case 1
                                _Data.B06.Check1 = pPhoto.CheckState
                                _Data.B06.Check1_a_E = pPhoto.Check_e
                                _Data.B06.Check1_a_W = pPhoto.Check_w
                                _Data.B06.Check1_a_S = pPhoto.Check_s
                                _Data.B06.Check1_a_N = pPhoto.Check_n
                                _Data.B06.Check1_b = pPhoto.Check_1
                        End Select
                    ' Two items with no offset and no directional fields, each taking _a and _b
                    ' from Check_1 and Check_2.
                    Case "【 ７ 】 内壁(構造)"
                        Select Case Insp
                            Case 1
                                _Data.B07.Check1 = pPhoto.CheckState
                                _Data.B07.Check1_a = pPhoto.Check_1
                                _Data.B07.Check1_b = pPhoto.Check_2
                            Case 2
                                _Data.B07.Check2 = pPhoto.CheckState
                                _Data.B07.Check2_a = pPhoto.Check_1
                                _Data.B07.Check2_b = pPhoto.Check_2
                        End Select
                    ' One item: Check1 from CheckState and Check1_a from Check_1. Other photo
                    ' sub-checks are ignored.
                    Case "【 ８ 】 天井(構造)"
                        Select Case Insp
                            Case 1
                                _Data.B08.Check1 = pPhoto.CheckState
                                _Data.B08.Check1_a = pPhoto.Check_1
                        End Select
                    ' One item with two sub-checks, _a and _b from Check_1 and Check_2.
                    Case "【 ９ 】 小屋組(下屋部分を含む)(構造)"
                        Select Case Insp
                            Case 1
                                _Data.B09.Check1 = pPhoto.CheckState
                                _Data.B09.Check1_a = pPhoto.Check_1
                                _Data.B09.Check1_b = pPhoto.Check_2
                        End Select
                    ' Insp 1 maps to Check2 in this section, so Check1 is never written from a
                    ' photo.
                    Case "【１０】 蟻害(構造)"
                        Select Case Insp
                            Case 1
                                _Data.B10.Check2 = pPhoto.CheckState
                                _Data.B10.Check2_a = pPhoto.Check_1
                        End Select

                    ' From here the data member no longer follows the label number: 【１２】 writes
                    ' B11, 【１３】 writes B12, and so on up to 【２０】 writing B19. 【１１】 further down
                    ' writes B24.
                    Case "【１２】 鉄筋探査(構造)"
                        Select Case Insp
                            Case 1
                                _Data.B11.Check2 = pPhoto.CheckState
                                _Data.B11.Check2_loc = pPhoto.Check_1
                                _Data.B11.Check2_1a = pPhoto.Check_2
                                _Data.B11.Check2_2a = pPhoto.Check_3
                            Case 2
                                ' Insp 2 has no _loc field, so Check_1 fills Check3_1a. For Insp
                                ' 1, Check_1 is the location and the sub-checks start at Check_2.
                                _Data.B11.Check3 = pPhoto.CheckState
                                _Data.B11.Check3_1a = pPhoto.Check_1
                                _Data.B11.Check3_2a = pPhoto.Check_2
                        End Select

                    Case "【１３】 コンクリート圧縮強度(構造)"
                        Select Case Insp
                            Case 1
                                ' Insp n fills Check(n+1), with Check_1 as the location and
                                ' Check_2 as _a, the same layout as the type A strength section.
                                _Data.B12.Check2 = pPhoto.CheckState
                                _Data.B12.Check2_loc = pPhoto.Check_1
                                _Data.B12.Check2_a = pPhoto.Check_2
                            Case 2
                                _Data.B12.Check3 = pPhoto.CheckState
                                _Data.B12.Check3_loc = pPhoto.Check_1
                                _Data.B12.Check3_a = pPhoto.Check_2
                        End Select

                    ' Both items carry directions only, so Check_1 and the later numbered photo
                    ' values are ignored.
                    Case "【１４】 外壁(雨水)"
                        Select Case Insp
                            Case 1
                                _Data.B13.Check1 = pPhoto.CheckState
                                _Data.B13.Check1_a_E = pPhoto.Check_e
                                _Data.B13.Check1_a_W = pPhoto.Check_w
                                _Data.B13.Check1_a_S = pPhoto.Check_s
                                _Data.B13.Check1_a_N = pPhoto.Check_n
                            Case 2
                                _Data.B13.Check2 = pPhoto.CheckState
                                _Data.B13.Check2_a_E = pPhoto.Check_e
                                _Data.B13.Check2_a_W = pPhoto.Check_w
                                _Data.B13.Check2_a_S = pPhoto.Check_s
                                _Data.B13.Check2_a_N = pPhoto.Check_n
                        End Select

                    ' Same layout as the rain exterior-wall section: two items with no offset,
                    ' directions only.
                    Case "【１５】 軒裏(雨水)"
                        Select Case Insp
                            Case 1
                                _Data.B14.Check1 = pPhoto.CheckState
                                _Data.B14.Check1_a_E = pPhoto.Check_e
                                _Data.B14.Check1_a_W = pPhoto.Check_w
                                _Data.B14.Check1_a_S = pPhoto.Check_s
                                _Data.B14.Check1_a_N = pPhoto.Check_n
                            Case 2
                                _Data.B14.Check2 = pPhoto.CheckState
                                _Data.B14.Check2_a_E = pPhoto.Check_e
                                _Data.B14.Check2_a_W = pPhoto.Check_w
                                _Data.B14.Check2_a_S = pPhoto.Check_s
                                _Data.B14.Check2_a_N = pPhoto.Check_n
                        End Select

                    ' Directions only. Unlike the structural balcony section, no _b field is
                    ' written from Check_1.
                    Case "【１６】 バルコニー(及び共用廊下)(雨水)"
                        Select Case Insp
                            Case 1
                                _Data.B15.Check1 = pPhoto.CheckState
                                _Data.B15.Check1_a_E = pPhoto.Check_e
                                _Data.B15.Check1_a_W = pPhoto.Check_w
                                _Data.B15.Check1_a_S = pPhoto.Check_s
                                _Data.B15.Check1_a_N = pPhoto.Check_n
                        End Select

                    ' One item: Check1 and Check1_a from CheckState and Check_1.
                    Case "【１７】 内壁(雨水)"
                        Select Case Insp
                            Case 1
                                _Data.B16.Check1 = pPhoto.CheckState
                                _Data.B16.Check1_a = pPhoto.Check_1
                        End Select

                    Case "【１８】 天井(雨水)"
                        Select Case Insp
                            Case 1
                                ' Only Check2 of this section comes from a photo, and Insp 1 maps
                                ' to it.
                                _Data.B17.Check2 = pPhoto.CheckState
                                _Data.B17.Check2_a = pPhoto.Check_1
                        End Select

                    ' One item: Check1 and Check1_a, with the same layout as the rain inner-wall
                    ' section.
                    Case "【１９】 小屋組(雨水)"
                        Select Case Insp
                            Case 1
                                _Data.B18.Check1 = pPhoto.CheckState
                                _Data.B18.Check1_a = pPhoto.Check_1
                        End Select
                    ' Two items with no offset, each with directions only.
                    Case "【２０】 屋根(雨水)"
                        Select Case Insp
                            Case 1
                                _Data.B19.Check1 = pPhoto.CheckState
                                _Data.B19.Check1_a_E = pPhoto.Check_e
                                _Data.B19.Check1_a_W = pPhoto.Check_w
                                _Data.B19.Check1_a_S = pPhoto.Check_s
                                _Data.B19.Check1_a_N = pPhoto.Check_n
                            Case 2
                                _Data.B19.Check2 = pPhoto.CheckState
                                _Data.B19.Check2_a_E = pPhoto.Check_e
                                _Data.B19.Check2_a_W = pPhoto.Check_w
                                _Data.B19.Check2_a_S = pPhoto.Check_s
                                _Data.B19.Check2_a_N = pPhoto.Check_n
                        End Select

                    ' The label numbers 【２２】 and 【２３】 match their members B22 and B23, unlike the
                    ' rain sections above.
                    Case "【２２】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】"
                        ' Same layout as type A's 【１５】 section stored in A16: five items, Insp n
                        ' to Check n, each with one _a from Check_1.
                        Select Case Insp
                            Case 1
                                _Data.B22.Check1 = pPhoto.CheckState
                                _Data.B22.Check1_a = pPhoto.Check_1
                            Case 2
                                _Data.B22.Check2 = pPhoto.CheckState
                                _Data.B22.Check2_a = pPhoto.Check_1
                            Case 3
                                _Data.B22.Check3 = pPhoto.CheckState
                                _Data.B22.Check3_a = pPhoto.Check_1
                            Case 4
                                _Data.B22.Check4 = pPhoto.CheckState
                                _Data.B22.Check4_a = pPhoto.Check_1
                            Case 5
                                _Data.B22.Check5 = pPhoto.CheckState
                                _Data.B22.Check5_a = pPhoto.Check_1
                        End Select

                    ' Same layout as type A's 【１６】 section stored in A17. Item 1 takes a location
                    ' from Check_1 and sub-checks from Check_2 and Check_3, while item 2 reads
                    ' Check_1 and Check_2.
                    Case "【２３】 オプション給排水設備・電気設備・ガス設備"
                        Select Case Insp
                            Case 1
                                _Data.B23.Check1 = pPhoto.CheckState
                                _Data.B23.Check1_loc = pPhoto.Check_1
                                _Data.B23.Check1_a = pPhoto.Check_2
                                _Data.B23.Check1_b = pPhoto.Check_3
                            Case 2
                                _Data.B23.Check2 = pPhoto.CheckState
                                _Data.B23.Check2_a = pPhoto.Check_1
                                _Data.B23.Check2_b = pPhoto.Check_2
                        End Select

                    ' This case sits last, but Select Case compares each label for equality, so
                    ' its position does not affect matching. It writes B24, not B11.
                    Case "【１１】 腐朽等(構造)"
                        ' One item: Insp 1 fills Check1, and Check1_a comes from Check_1.
                        Select Case Insp
                            Case 1
                                _Data.B24.Check1 = pPhoto.CheckState
                                _Data.B24.Check1_a = pPhoto.Check_1
                        End Select
                End Select

        End Select

        ' Only the form for the section named by Bui reads _Data back, so the copied photo values
        ' appear on screen. Bui is the key into tgFrmList, and the entry found must be a cldBase
        ' or the CType fails.
        CType(tgFrmList.Item(Bui), cldBase).Read(_Data)

    End Sub

End Class
