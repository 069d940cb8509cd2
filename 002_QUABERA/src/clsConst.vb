''' <summary>
''' Gathers shared constants: folder and file names, the display title of each inspection section
''' for the two input types, and the InputType enum that selects between them. Titles are grouped by
''' a TypeA_ or TypeB_ prefix matching the enum members A and B. Each title carries its own
''' bracketed number in full-width digits, which does not always follow the numeric suffix in the
''' constant's name.
''' </summary>
Public Class clsConst

    ''' <summary>
    ''' A bare relative name with no separator; nothing here fixes the base directory it is resolved
    ''' against.
    ''' </summary>
    Public Const PULGINS_DIR As String = "Plugins"

    Public Const SAVE_DIR As String = "SAVE"
    ''' <summary>
    ''' A file name only, separate from SAVE_DIR; joining the two is left to the caller.
    ''' </summary>
    Public Const SAVE_FILE As String = "SAVE.xml"

    'Type A
    Public Const TypeA_Inspection00 As String = "基本情報"
    Public Const TypeA_Inspection01 As String = "【 １ 】 基礎(構造)"
    Public Const TypeA_Inspection02 As String = "【 ２ 】 床(構造)"
    Public Const TypeA_Inspection03 As String = "【 ３ 】 柱及び梁(構造)"
    Public Const TypeA_Inspection04_1 As String = "【 ４ 】 外壁１(構造)"
    Public Const TypeA_Inspection04_2 As String = "【 ４ 】 外壁２(構造)"
    Public Const TypeA_Inspection05 As String = "【 ５ 】 バルコニー(及び共用廊下)(構造)"
    Public Const TypeA_Inspection06 As String = "【 ６ 】 内壁(構造)"
    Public Const TypeA_Inspection07 As String = "【 ７ 】 天井(構造)"
    Public Const TypeA_Inspection08 As String = "【 ８ 】 コンクリート圧縮強度(構造)"
    Public Const TypeA_Inspection09 As String = "【 ９ 】 鉄筋探査(構造)"
    Public Const TypeA_Inspection10 As String = "【１０】 外壁(雨水)"
    Public Const TypeA_Inspection11 As String = "【１１】 内壁(雨水)"
    Public Const TypeA_Inspection12 As String = "【１２】 天井(雨水)"
    Public Const TypeA_Inspection13 As String = "【１３】 屋根(雨水)"
    Public Const TypeA_Inspection14 As String = "【１４】 耐震性に関する書類の確認"
    ''' <summary>
    ''' Suffix 16 but titled 【１５】, and the next constant likewise shows a number one lower than its
    ''' suffix.
    ''' </summary>
    Public Const TypeA_Inspection16 As String = "【１５】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】"
    Public Const TypeA_Inspection17 As String = "【１６】 オプション給排水設備・電気設備・ガス設備"

    'Type B
    Public Const TypeB_Inspection00 As String = "基本情報"
    Public Const TypeB_Inspection01 As String = "【 １ 】 基礎(構造)"
    Public Const TypeB_Inspection02 As String = "【 ２ 】 土台・床組(構造)"
    Public Const TypeB_Inspection03 As String = "【 ３ 】 床(構造)"
    Public Const TypeB_Inspection04 As String = "【 ４ 】 柱及び梁(構造)"
    Public Const TypeB_Inspection05 As String = "【 ５ 】 外壁及び軒裏(構造)"
    Public Const TypeB_Inspection06 As String = "【 ６ 】 バルコニー(構造)"
    Public Const TypeB_Inspection07 As String = "【 ７ 】 内壁(構造)"
    Public Const TypeB_Inspection08 As String = "【 ８ 】 天井(構造)"
    Public Const TypeB_Inspection09 As String = "【 ９ 】 小屋組(下屋部分を含む)(構造)"
    Public Const TypeB_Inspection10 As String = "【１０】 蟻害(構造)"
    Public Const TypeB_Inspection11 As String = "【１２】 鉄筋探査(構造)"
    Public Const TypeB_Inspection12 As String = "【１３】 コンクリート圧縮強度(構造)"
    Public Const TypeB_Inspection13 As String = "【１４】 外壁(雨水)"
    Public Const TypeB_Inspection14 As String = "【１５】 軒裏(雨水)"
    Public Const TypeB_Inspection15 As String = "【１６】 バルコニー(及び共用廊下)(雨水)"
    Public Const TypeB_Inspection16 As String = "【１７】 内壁(雨水)"
    Public Const TypeB_Inspection17 As String = "【１８】 天井(雨水)"
    Public Const TypeB_Inspection18 As String = "【１９】 小屋組(雨水)"
    Public Const TypeB_Inspection19 As String = "【２０】 屋根(雨水)"
    Public Const TypeB_Inspection20 As String = "【２１】 耐震性に関する書類の確認"
    Public Const TypeB_Inspection22 As String = "【２２】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】"
    Public Const TypeB_Inspection23 As String = "【２３】 オプション給排水設備・電気設備・ガス設備"
    ''' <summary>
    ''' Declared last but titled 【１１】, so sorting these constants by name or by declaration does not
    ''' give the numbered order shown in the titles.
    ''' </summary>
    Public Const TypeB_Inspection24 As String = "【１１】 腐朽等(構造)"

    ''' <summary>
    ''' Shares the TypeB_ prefix but carries no bracketed number.
    ''' </summary>
    Public Const TypeB_InspectionPhotos As String = "写真一覧"

    ''' <summary>
    ''' A = 0 is the default of any InputType field, so an unassigned field reads as A.
    ''' </summary>
    Enum InputType
        A = 0
        B = 1
    End Enum

End Class
