''' <summary>
''' Holds the data of one inspection as plain classes of public fields with no methods:
''' InspectionInfo carries the header details, and every other class carries the values of one
''' checklist section. Each section class opens with an Integer Result, then numbered Check fields
''' whose suffixed siblings hold detail text, numbers or flags for the same item, and closes with a
''' Photos list and a Bikou string. Nothing here validates or links these values, so the code that
''' fills or reads the objects decides which codes are legal and which details matter for a given
''' answer. On a new instance each Photos list already exists, while Strings start as Nothing,
''' Integers at 0 and Booleans at False.
''' </summary>
Public Class InspectionInfo
    ''' <summary>
    ''' Typed by the enum, so a new instance reads InputType.A (value 0) until assigned; nothing in
    ''' these classes ties this value to which section classes get filled.
    ''' </summary>
    Public Construction As clsConst.InputType
    ''' <summary>
    ''' Dates and times here are free strings, so no format or range is enforced, and an unset value
    ''' is Nothing.
    ''' </summary>
    Public CreateDate As String '作成日
    Public TyousaIrainushi As String '調査依頼人
    Public TyousaTachiaisya As String '立ち会い者
    Public TatemonoName As String '建物名称
    Public Location As String ' 建物住所
    ''' <summary>
    ''' Being an Integer, an unassigned instance reads 0 and so falls in the first case named in its
    ''' comment; values outside those two cases are not rejected.
    ''' </summary>
    Public LocationType As Integer ' 建物住所（0:直接入力 1:登録住所） 
    Public MansionName As String ' マンション名称
    Public RoomNo As String ' 部屋番号
    ''' <summary>
    ''' A plain Integer code, unlike Construction which is typed by the enum, so any value is
    ''' accepted and 0 is the default.
    ''' </summary>
    Public ConstructionType As Integer ' 構造種別
    ''' <summary>
    ''' Floor counts and area are kept as strings, so arithmetic on them needs parsing by the
    ''' caller, and blank or non-numeric entries can reach it.
    ''' </summary>
    Public GroundFloor As String ' 地上階数
    Public BasementFloor As String ' 地下階数
    Public FloorSpace As String ' 延べ面積
    Public InspectionDate As String '調査日時
    ''' <summary>
    ''' The time span is split into four separate strings; nothing checks that the start precedes
    ''' the end or that the parts are valid hours and minutes.
    ''' </summary>
    Public HourFrom As String '調査日時時（自）
    Public MinuteFrom As String '調査日時分（自）
    Public HourTo As String '調査日時時（至）
    Public MinuteTo As String '調査日時分（至）
    Public Weather As String '天候
    ''' <summary>
    ''' Integer code with no enum behind it and a default of 0, so its meaning rests entirely on the
    ''' code that sets and reads it.
    ''' </summary>
    Public BuildingType As Integer
    Public EngineerName As String ' 建築士名
    Public EngineerType As Integer ' 建築士資格
    Public EngineerRegistName As String ' 建築士登録地
    Public EngineerRegistType As Integer ' 建築士登録資格
    Public EngineerRegistNo As String ' 建築士登録番号
    Public OfficeName As String ' 建築士事務所名
    Public OfficeRegistName As String ' 登録地
    Public OfficeRegistNo As String ' 登録番号
    Public LectureInstitution As String ' 講習機関
    Public CertificateNo As String ' 修了証書番号
    ''' <summary>
    ''' Integer defaulting to 0, while the matching DocumentName is Nothing until set, so an
    ''' untouched instance reports a result code with no name.
    ''' </summary>
    Public DocumentResult As Integer ' 申請した場合の結果
    Public DocumentName As String ' 申請者情報住所/名称
    ''' <summary>
    ''' Created with the instance so callers can Add without a null check; assigning Nothing to it
    ''' would remove that guarantee.
    ''' </summary>
    Public Photos As New List(Of Photo)
End Class

''' <summary>
''' Declares exactly the same fields as A04_1, yet the two are separate types, so a change to one
''' layout does not carry to the other and values can only be moved field by field.
''' </summary>
Public Class A01
    ''' <summary>
    ''' Defaults to 0, so a section that was never filled reads 0; nothing here derives Result from
    ''' the Check fields.
    ''' </summary>
    Public Result As Integer
    Public Check1 As Integer '目視が容易か
    Public Check2 As Integer '２連梯子
    ''' <summary>
    ''' Detail fields belong to a check only by name (Check2_a and Check2_b follow Check2);
    ''' resetting Check2 leaves its details as they were.
    ''' </summary>
    Public Check2_a As String
    Public Check2_b As String
    Public Check3 As Integer '受台
    Public Check3_a As String
    Public Check3_b As String
    Public Check4 As Integer '掛金具
    Public Check4_a As String
    ''' <summary>
    ''' Unlike the other details, Check4_b and Check4_c are Integers, so they default to 0 rather
    ''' than Nothing.
    ''' </summary>
    Public Check4_b As Integer
    Public Check4_c As Integer
    Public Check5 As Integer '周辺
    Public Check5_a As String
    Public Check6 As Integer '腐食の程度
    Public Check6_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Two checks, each with two detail strings; A03 extends the same shape to four details per check.
''' </summary>
Public Class A02
    Public Result As Integer
    Public Check1 As Integer '測定機器の傾き
    Public Check1_a1 As String
    Public Check1_a2 As String
    Public Check2 As Integer '接続部
    Public Check2_a As String
    Public Check2_b As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

Public Class A03
    Public Result As Integer
    Public Check1 As Integer '測定機器の傾き
    ''' <summary>
    ''' Details run _a1 to _a4 under Check1 and again under Check2, eight strings in all.
    ''' </summary>
    Public Check1_a1 As String
    Public Check1_a2 As String
    Public Check1_a3 As String
    Public Check1_a4 As String
    Public Check2 As Integer '接続部
    Public Check2_a1 As String
    Public Check2_a2 As String
    Public Check2_a3 As String
    Public Check2_a4 As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Field for field identical to A01, including the Integer details under Check4.
''' </summary>
Public Class A04_1
    Public Result As Integer
    Public Check1 As Integer '目視が容易か
    Public Check2 As Integer '２連梯子
    Public Check2_a As String
    Public Check2_b As String
    Public Check3 As Integer '受台
    Public Check3_a As String
    Public Check3_b As String
    Public Check4 As Integer '掛金具
    Public Check4_a As String
    Public Check4_b As Integer
    Public Check4_c As Integer
    Public Check5 As Integer '周辺
    Public Check5_a As String
    Public Check6 As Integer '腐食の程度
    Public Check6_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Reuses the Check2 to Check5 names of A04_1 but not their shapes: here Check3 has one detail,
''' Check4_b is a String rather than an Integer, and there is no Check6, so copying between the two
''' needs conversion.
''' </summary>
Public Class A04_2
    Public Result As Integer
    Public Check1 As Integer '室内へのアクセス
    Public Check1_a As String
    Public Check1_b As String
    Public Check2 As Integer '２連梯子
    Public Check2_a As String
    Public Check2_b As String
    Public Check3 As Integer '受台
    Public Check3_a As String
    Public Check4 As Integer '掛金具
    Public Check4_a As String
    Public Check4_b As String
    Public Check5 As Integer '周辺
    Public Check5_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' A single check with three detail strings.
''' </summary>
Public Class A05
    Public Result As Integer
    Public Check1 As Integer '外形・位置
    Public Check1_a1 As String
    Public Check1_a2 As String
    Public Check1_a3 As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Check3 mixes one String detail with two Integer details (Check3_b and Check3_c), which default
''' to 0.
''' </summary>
Public Class A06
    Public Result As Integer
    Public Check1 As Integer '外形・位置
    Public Check1_a As String
    Public Check1_b As String
    Public Check2 As Integer '天板大フタ
    Public Check2_a As String
    Public Check2_b As String
    Public Check3 As Integer '漏水及び滞留
    Public Check3_a As String
    Public Check3_b As Integer
    Public Check3_c As Integer
    Public Check4 As Integer '底部欠落
    Public Check4_a As String
    Public Check5 As Integer '設置状態
    Public Check5_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Check1 carries one String and two Integer details; Check2 and Check3 one string each.
''' </summary>
Public Class A07
    Public Result As Integer
    Public Check1 As Integer '外形・周辺
    Public Check1_a As String
    Public Check1_b As Integer
    Public Check1_c As Integer
    Public Check2 As Integer '底部
    Public Check2_a As String
    Public Check3 As Integer '漏水及び滞留
    Public Check3_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Check1 to Check3 stand alone, while each of Check4 to Check11 pairs a _loc string with an _a
''' string, eight such pairs in total.
''' </summary>
Public Class A08
    Public Result As Integer
    Public Check1 As Integer '油中成分（スラッジ）
    Public Check2 As Integer '油中成分（スラッジ必要）
    Public Check3 As Integer '流出防止措置状況必要
    Public Check4 As Integer '腐食
    Public Check4_loc As String
    Public Check4_a As String
    Public Check5 As Integer '端子部、制御配管等
    Public Check5_loc As String
    Public Check5_a As String
    Public Check6 As Integer '換気口
    Public Check6_loc As String
    Public Check6_a As String
    Public Check7 As Integer '油流出 点検・清掃口周辺
    Public Check7_loc As String
    Public Check7_a As String
    Public Check8 As Integer '流出防止装置エア排出
    Public Check8_loc As String
    Public Check8_a As String
    Public Check9 As Integer '油流出 注入口周辺
    Public Check9_loc As String
    Public Check9_a As String
    Public Check10 As Integer ' 油流出 変圧器周辺
    Public Check10_loc As String
    Public Check10_a As String
    Public Check11 As Integer  '空調機器、換気扇等の設置状態
    Public Check11_loc As String
    Public Check11_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Each of Check2 to Check7 carries a _loc string and two details named _1a and _2a, digit first,
''' unlike the _a1 ordering in A02 and A03; Check1 has none.
''' </summary>
Public Class A09
    Public Result As Integer
    Public Check1 As Integer '電槽の腐食
    Public Check2 As Integer ' 散水スプリンクラー設備配管の腐食
    Public Check2_loc As String
    Public Check2_1a As String
    Public Check2_2a As String
    Public Check3 As Integer ' 消火器、閉止弁等の腐食
    Public Check3_loc As String
    Public Check3_1a As String
    Public Check3_2a As String
    Public Check4 As Integer '地震による横振れ等の防止対策
    Public Check4_loc As String
    Public Check4_1a As String
    Public Check4_2a As String
    Public Check5 As Integer '回転子の異常振動(固定具の緩み)
    Public Check5_loc As String
    Public Check5_1a As String
    Public Check5_2a As String
    Public Check6 As Integer ' 固定具の腐食
    Public Check6_loc As String
    Public Check6_1a As String
    Public Check6_2a As String
    Public Check7 As Integer '変形・損傷等がないこと
    Public Check7_loc As String
    Public Check7_1a As String
    Public Check7_2a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Check1 has two numbered details and Check2 one plain detail.
''' </summary>
Public Class A10
    Public Result As Integer
    Public Check1 As Integer '目視が容易か
    Public Check1_a1 As String
    Public Check1_a2 As String
    Public Check2 As Integer '内部の油漏れ
    Public Check2_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' A11, A12 and B16 share the smallest shape here: one check with one detail string.
''' </summary>
Public Class A11
    Public Result As Integer
    Public Check1 As Integer '外形・位置
    Public Check1_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

Public Class A12
    Public Result As Integer
    Public Check1 As Integer '外形・位置
    Public Check1_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Only Check4 has a detail string; Check1 to Check3 are bare codes.
''' </summary>
Public Class A13
    Public Result As Integer
    Public Check1 As Integer '本体外観
    Public Check2 As Integer '油量
    Public Check3 As Integer '線心挿入式プラグ
    Public Check4 As Integer '接地
    Public Check4_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Check2, Check3, Check5 and Check6 exist only as groups of Booleans with no Integer of their own,
''' so each option is an independent flag and any number of them, none or all included, may be True.
''' </summary>
Public Class A14
    Public Result As Integer
    Public Check1 As Integer '本体外観
    Public Check2_a As Boolean
    Public Check2_i As Boolean
    Public Check2_u As Boolean
    Public Check2_e As Boolean
    Public Check2_o As Boolean
    Public Check3_a As Boolean
    Public Check3_i As Boolean
    Public Check3_u As Boolean
    Public Check3_e As Boolean
    Public Check3_o As Boolean
    Public Check4 As Integer '設置状況・固定
    Public Check5_a As Boolean
    Public Check5_i As Boolean
    Public Check5_u As Boolean
    Public Check5_e As Boolean
    Public Check5_o As Boolean
    ''' <summary>
    ''' Check5 holds eight flags and Check6 four, while Check2 and Check3 hold five each, so code
    ''' looping over the groups cannot assume a fixed size.
    ''' </summary>
    Public Check5_ka As Boolean
    Public Check5_ki As Boolean
    Public Check5_ke As Boolean
    Public Check6_a As Boolean
    Public Check6_i As Boolean
    Public Check6_u As Boolean
    Public Check6_e As Boolean
    Public Check7 As Integer '接地
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Check1 carries two pairs of details (_a1/_a2 and _b1/_b2); Check2 carries one pair.
''' </summary>
Public Class A15
    Public Result As Integer
    Public Check1 As Integer  ' 圧力計
    Public Check1_a1 As String
    Public Check1_a2 As String
    Public Check1_b1 As String
    Public Check1_b2 As String
    Public Check2 As Integer ' 調整弁　圧力調整
    Public Check2_a1 As String
    Public Check2_a2 As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Each of the five checks has exactly one detail string.
''' </summary>
Public Class A16
    Public Result As Integer
    Public Check1 As Integer ' 本体外観
    Public Check1_a As String
    Public Check2 As Integer ' ガス漏れ
    Public Check2_a As String
    Public Check3 As Integer ' 器具栓接続部
    Public Check3_a As String
    Public Check4 As Integer '設置状況・固定
    Public Check4_a As String
    Public Check5 As Integer '接地
    Public Check5_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Only Check1 has a _loc string, kept beside its _a and _b details.
''' </summary>
Public Class A17
    Public Result As Integer
    Public Check1 As Integer  ' 周辺
    Public Check1_a As String
    Public Check1_b As String
    Public Check1_loc As String
    Public Check2 As Integer ' 安全装置
    Public Check2_a As String
    Public Check2_b As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Each of Check2 to Check6 carries four independent Booleans suffixed _E, _W, _S and _N, so any
''' combination may be set; Check2 and Check3 add a _b string, Check4 two Integer details, and
''' Check1 is a bare code.
''' </summary>
Public Class B01
    Public Result As Integer
    Public Check1 As Integer '屋内貯蔵タンク設置変電所所在地
    Public Check2 As Integer '危険物を貯蔵し,または取り扱う建築物
    Public Check2_a_E As Boolean
    Public Check2_a_W As Boolean
    Public Check2_a_S As Boolean
    Public Check2_a_N As Boolean
    Public Check2_b As String
    Public Check3 As Integer '変電所等
    Public Check3_a_E As Boolean
    Public Check3_a_W As Boolean
    Public Check3_a_S As Boolean
    Public Check3_a_N As Boolean
    Public Check3_b As String
    Public Check4 As Integer '壁の設置位置(水平距離)
    Public Check4_a_E As Boolean
    Public Check4_a_W As Boolean
    Public Check4_a_S As Boolean
    Public Check4_a_N As Boolean
    Public Check4_b As Integer
    Public Check4_c As Integer
    Public Check5 As Integer '開口部設置位置(水平距離)
    Public Check5_a_E As Boolean
    Public Check5_a_W As Boolean
    Public Check5_a_S As Boolean
    Public Check5_a_N As Boolean
    Public Check6 As Integer '換気設備設置位置(水平距離)
    Public Check6_a_E As Boolean
    Public Check6_a_W As Boolean
    Public Check6_a_S As Boolean
    Public Check6_a_N As Boolean
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' One check with two detail strings.
''' </summary>
Public Class B02
    Public Result As Integer
    Public Check1 As Integer '無筋コンクリートブロック等造
    Public Check1_a As String
    Public Check1_b As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Check1 and Check3 have two details each, Check2 one.
''' </summary>
Public Class B03
    Public Result As Integer
    Public Check1 As Integer '天井の地上からの高さ
    Public Check1_a As String
    Public Check1_b As String
    Public Check2 As Integer '軒高
    Public Check2_a As String
    Public Check3 As Integer '床面積の合計
    Public Check3_a As String
    Public Check3_b As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Check1 to Check3 have two details each, Check4 one.
''' </summary>
Public Class B04
    Public Result As Integer
    Public Check1 As Integer '壁,柱,床及び天井
    Public Check1_a As String
    Public Check1_b As String
    Public Check2 As Integer '開口部
    Public Check2_a As String
    Public Check2_b As String
    Public Check3 As Integer '窓ガラス
    Public Check3_a As String
    Public Check3_b As String
    Public Check4 As Integer 'はり
    Public Check4_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Check2 to Check7 all use the four-flag pattern; of them only Check2, Check3 and Check5 add a _b
''' string, and Check1 is a bare code.
''' </summary>
Public Class B05
    Public Result As Integer
    Public Check1 As Integer '外部からの延焼のおそれのある外壁
    Public Check2 As Integer '適用外
    Public Check2_a_E As Boolean
    Public Check2_a_W As Boolean
    Public Check2_a_S As Boolean
    Public Check2_a_N As Boolean
    Public Check2_b As String
    Public Check3 As Integer '適用外
    Public Check3_a_E As Boolean
    Public Check3_a_W As Boolean
    Public Check3_a_S As Boolean
    Public Check3_a_N As Boolean
    Public Check3_b As String
    Public Check4 As Integer '適用外
    Public Check4_a_E As Boolean
    Public Check4_a_W As Boolean
    Public Check4_a_S As Boolean
    Public Check4_a_N As Boolean
    Public Check5 As Integer '適用外
    Public Check5_a_E As Boolean
    Public Check5_a_W As Boolean
    Public Check5_a_S As Boolean
    Public Check5_a_N As Boolean
    Public Check5_b As String
    Public Check6 As Integer '適用外
    Public Check6_a_E As Boolean
    Public Check6_a_W As Boolean
    Public Check6_a_S As Boolean
    Public Check6_a_N As Boolean
    Public Check7 As Integer '屋上面
    Public Check7_a_E As Boolean
    Public Check7_a_W As Boolean
    Public Check7_a_S As Boolean
    Public Check7_a_N As Boolean
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' One check combining four independent flags with one detail string.
''' </summary>
Public Class B06
    Public Result As Integer
    Public Check1 As Integer '外部からの延焼のおそれのある外壁
    Public Check1_a_E As Boolean
    Public Check1_a_W As Boolean
    Public Check1_a_S As Boolean
    Public Check1_a_N As Boolean
    Public Check1_b As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Two checks with two detail strings each.
''' </summary>
Public Class B07
    Public Result As Integer
    Public Check1 As Integer '外壁
    Public Check1_a As String
    Public Check1_b As String
    Public Check2 As Integer '屋根(外壁面を兼有するものを含む)
    Public Check2_a As String
    Public Check2_b As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' One check with a single detail string.
''' </summary>
Public Class B08
    Public Result As Integer
    Public Check1 As Integer ' 標示類(注意)
    Public Check1_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' One check with two detail strings.
''' </summary>
Public Class B09
    Public Result As Integer
    Public Check1 As Integer '標示類(防火対象物全体)
    Public Check1_a As String
    Public Check1_b As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Check1 is a bare code and only Check2 has a detail.
''' </summary>
Public Class B10
    Public Result As Integer
    Public Check1 As Integer '標示類(変圧器等)
    Public Check2 As Integer '標示類(変圧器等)詳細　
    Public Check2_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Check2 has a _loc plus _1a and _2a details as in A09, but Check3 has the two details without a
''' _loc.
''' </summary>
Public Class B11
    Public Result As Integer
    Public Check1 As Integer '外形・位置
    Public Check2 As Integer '元弁・流量調整弁
    Public Check2_loc As String
    Public Check2_1a As String
    Public Check2_2a As String
    Public Check3 As Integer '器具栓（カラン）バルブ
    Public Check3_1a As String
    Public Check3_2a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Check2 and Check3 each pair a _loc string with a single _a detail.
''' </summary>
Public Class B12
    Public Result As Integer
    Public Check1 As Integer  ' 外形・位置
    Public Check2 As Integer ' 早締バルブ
    Public Check2_loc As String
    Public Check2_a As String
    Public Check3 As Integer ' 早締バルブの開閉表示灯
    Public Check3_loc As String
    Public Check3_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Declares the same fields as B14; each check is an Integer plus four independent flags with no
''' text details.
''' </summary>
Public Class B13
    Public Result As Integer
    Public Check1 As Integer '油状漏れ
    Public Check1_a_E As Boolean
    Public Check1_a_W As Boolean
    Public Check1_a_S As Boolean
    Public Check1_a_N As Boolean
    Public Check2 As Integer ' 受害の有無
    Public Check2_a_E As Boolean
    Public Check2_a_W As Boolean
    Public Check2_a_S As Boolean
    Public Check2_a_N As Boolean
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Field for field identical to B13, kept as a separate type.
''' </summary>
Public Class B14
    Public Result As Integer
    Public Check1 As Integer '油状漏れ
    Public Check1_a_E As Boolean
    Public Check1_a_W As Boolean
    Public Check1_a_S As Boolean
    Public Check1_a_N As Boolean
    Public Check2 As Integer ' 受害の有無
    Public Check2_a_E As Boolean
    Public Check2_a_W As Boolean
    Public Check2_a_S As Boolean
    Public Check2_a_N As Boolean
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' A single check with four independent flags and no text details.
''' </summary>
Public Class B15
    Public Result As Integer
    Public Check1 As Integer ' 受害の有無(擁護設備)
    Public Check1_a_E As Boolean
    Public Check1_a_W As Boolean
    Public Check1_a_S As Boolean
    Public Check1_a_N As Boolean
    Public Photos As New List(Of Photo)
    Public Bikou As String

End Class

Public Class B16
    Public Result As Integer
    Public Check1 As Integer '外形・位置
    Public Check1_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Check1 is a bare code; only Check2 has a detail string.
''' </summary>
Public Class B17
    Public Result As Integer
    Public Check1 As Integer '外形・位置
    Public Check2 As Integer '圧力計
    Public Check2_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' One check with one detail string.
''' </summary>
Public Class B18
    Public Result As Integer
    Public Check1 As Integer '外形及び設置状況
    Public Check1_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Both checks carry four independent flags and neither has a text detail.
''' </summary>
Public Class B19
    Public Result As Integer '結果
    Public Check1 As Integer ' 保有空地・注意事項表示
    Public Check1_a_E As Boolean
    Public Check1_a_W As Boolean
    Public Check1_a_S As Boolean
    Public Check1_a_N As Boolean
    Public Check2 As Integer ' 適用除外
    Public Check2_a_E As Boolean
    Public Check2_a_W As Boolean
    Public Check2_a_S As Boolean
    Public Check2_a_N As Boolean
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class


''' <summary>
''' Field for field identical to A14, including the eight-flag Check5 and four-flag Check6 groups.
''' </summary>
Public Class B20
    Public Result As Integer
    Public Check1 As Integer ' 本體外観
    Public Check2_a As Boolean
    Public Check2_i As Boolean
    Public Check2_u As Boolean
    Public Check2_e As Boolean
    Public Check2_o As Boolean
    Public Check3_a As Boolean
    Public Check3_i As Boolean
    Public Check3_u As Boolean
    Public Check3_e As Boolean
    Public Check3_o As Boolean
    Public Check4 As Integer '設置状況・固定
    Public Check5_a As Boolean
    Public Check5_i As Boolean
    Public Check5_u As Boolean
    Public Check5_e As Boolean
    Public Check5_o As Boolean
    Public Check5_ka As Boolean
    Public Check5_ki As Boolean
    Public Check5_ke As Boolean
    Public Check6_a As Boolean
    Public Check6_i As Boolean
    Public Check6_u As Boolean
    Public Check6_e As Boolean
    Public Check7 As Integer ' 接地・設置状況・固定
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Five checks, each with exactly one detail string.
''' </summary>
Public Class B22
    Public Result As Integer
    Public Check1 As Integer ' 外形・位置（設置状態）
    Public Check1_a As String
    Public Check2 As Integer ' オイルタンク
    Public Check2_a As String
    Public Check3 As Integer '二重管
    Public Check3_a As String
    Public Check4 As Integer '元弁
    Public Check4_a As String
    Public Check5 As Integer '流量調整弁
    Public Check5_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' Check1 adds a _loc string to its two details; Check2 has two details only.
''' </summary>
Public Class B23
    Public Result As Integer
    Public Check1 As Integer ' 外形・位置等
    Public Check1_a As String
    Public Check1_b As String
    Public Check1_loc As String
    Public Check2 As Integer ' オイルタンク
    Public Check2_a As String
    Public Check2_b As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class

''' <summary>
''' One check with a single detail string.
''' </summary>
Public Class B24
    Public Result As Integer
    Public Check1 As Integer ' 外形・位置（設置状態）
    Public Check1_a As String
    Public Photos As New List(Of Photo)
    Public Bikou As String
End Class
