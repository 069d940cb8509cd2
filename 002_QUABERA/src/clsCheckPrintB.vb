' Picks which named worksheets of an Excel workbook to keep, then deletes the rest through a
' shared ExcelCreator Creator object. The caller builds the class with its Creator, calls clear,
' sets the flag properties of the sheets it wants to keep to True, and then calls DeleteSheets.
' That last call removes each sheet whose flag is still False. Nineteen flags cover 重要事項説明用, 第1面
' to 第16面, 写真シート表紙 and 写真シート, and each flag matches a sheet name used in DeleteSheets.
Option Strict Off

''' <summary>
''' Every flag is its own Boolean field with its own property. Adding a sheet means adding a field,
''' a property, a reset in clear and a block in DeleteSheets.
''' </summary>
Public Class clsCheckPrintB
    ''------------------------------------------------------------------------------------
    '' 「Creator」プロパティ
    ''------------------------------------------------------------------------------------
    Friend WithEvents Creator As AdvanceSoftware.ExcelCreator.Creator

    ''------------------------------------------------------------------------------------
    '' クラス初期化処理
    ''   @param   pCreator : Creatorオブジェクト
    ''------------------------------------------------------------------------------------
    Public Sub New(ByRef pCreator As AdvanceSoftware.ExcelCreator.Creator)

        ' Only the reference is stored, so DeleteSheets acts on the caller's open workbook and not
        ' on a copy. Creator must be set to an open workbook before DeleteSheets runs.
        Creator = pCreator
    End Sub

    ''' <summary>
    ''' Boolean fields start as False, so a new instance behaves as if clear had been called.
    ''' Calling DeleteSheets straight away would remove all nineteen named sheets.
    ''' </summary>
    Dim m重要事項説明用 As Boolean

    Dim m第1面 As Boolean
    Dim m第2面 As Boolean
    Dim m第3面 As Boolean
    Dim m第4面 As Boolean
    Dim m第5面 As Boolean
    Dim m第6面 As Boolean
    Dim m第7面 As Boolean
    Dim m第8面 As Boolean
    Dim m第9面 As Boolean
    Dim m第10面 As Boolean
    Dim m第11面 As Boolean
    Dim m第12面 As Boolean
    Dim m第13面 As Boolean
    Dim m第14面 As Boolean
    Dim m第15面 As Boolean
    Dim m第16面 As Boolean
    Dim m写真シート表紙 As Boolean
    Dim m写真シート As Boolean

    ''' <summary>
    ''' Resets every flag to False, which marks every named sheet for deletion. Call it before
    ''' setting flags when one instance is reused for several workbooks, or keep-flags left from the
    ''' last run would carry over.
    ''' </summary>
    Public Sub clear()
        m重要事項説明用 = False
        m第1面 = False
        m第2面 = False
        m第3面 = False
        m第4面 = False
        m第5面 = False
        m第6面 = False
        m第7面 = False
        m第8面 = False
        m第9面 = False
        m第10面 = False
        m第11面 = False
        m第12面 = False
        m第13面 = False
        m第14面 = False
        m第15面 = False
        m第16面 = False
        m写真シート表紙 = False
        m写真シート = False
    End Sub
    ''' <summary>
    ''' Every flag property has no As clause, so it is typed Object. Option Strict Off lets the
    ''' setter convert the incoming value to Boolean at run time. A value that cannot be converted
    ''' throws InvalidCastException when it is assigned. The getter returns the Boolean boxed as
    ''' Object.
    ''' </summary>
    Property 重要事項説明用()
        Set(ByVal value)
            m重要事項説明用 = value
        End Set
        Get
            Return m重要事項説明用
        End Get
    End Property
    Property 第1面()
        Set(ByVal value)
            m第1面 = value
        End Set
        Get
            Return m第1面
        End Get
    End Property
    Property 第2面()
        Set(ByVal value)
            m第2面 = value
        End Set
        Get
            Return m第2面
        End Get
    End Property
    Property 第3面()
        Set(ByVal value)
            m第3面 = value
        End Set
        Get
            Return m第3面
        End Get
    End Property
    Property 第4面()
        Set(ByVal value)
            m第4面 = value
        End Set
        Get
            Return m第4面
        End Get
    End Property
    Property 第5面()
        Set(ByVal value)
            m第5面 = value
        End Set
        Get
            Return m第5面
        End Get
    End Property
    Property 第6面()
        Set(ByVal value)
            m第6面 = value
        End Set
        Get
            Return m第6面
        End Get
    End Property
    Property 第7面()
        Set(ByVal value)
            m第7面 = value
        End Set
        Get
            Return m第7面
        End Get
    End Property
    Property 第8面()
        Set(ByVal value)
            m第8面 = value
        End Set
        Get
            Return m第8面
        End Get
    End Property
    Property 第9面()
        Set(ByVal value)
            m第9面 = value
        End Set
        Get
            Return m第9面
        End Get
    End Property
    Property 第10面()
        Set(ByVal value)
            m第10面 = value
        End Set
        Get
            Return m第10面
        End Get
    End Property
    Property 第11面()
        Set(ByVal value)
            m第11面 = value
        End Set
        Get
            Return m第11面
        End Get
    End Property
    Property 第12面()
        Set(ByVal value)
            m第12面 = value
        End Set
        Get
            Return m第12面
        End Get
    End Property
    Property 第13面()
        Set(ByVal value)
            m第13面 = value
        End Set
        Get
            Return m第13面
        End Get
    End Property
    Property 第14面()
        Set(ByVal value)
            m第14面 = value
        End Set
        Get
            Return m第14面
        End Get
    End Property
    Property 第15面()
        Set(ByVal value)
            m第15面 = value
        End Set
        Get
            Return m第15面
        End Get
    End Property
    Property 第16面()
        Set(ByVal value)
            m第16面 = value
        End Set
        Get
            Return m第16面
        End Get
    End Property
    Property 写真シート表紙()
        Set(ByVal value)
            m写真シート表紙 = value
        End Set
        Get
            Return m写真シート表紙
        End Get
    End Property
    Property 写真シート()
        Set(ByVal value)
            m写真シート = value
        End Set
        Get
            Return m写真シート
        End Get
    End Property

    ''' <summary>
    ''' Deletes every named sheet whose flag is False and leaves the sheets flagged True. For
    ''' example, after clear with only 第1面 and 第2面 set to True, this removes the other 17 named
    ''' sheets. Sheets with other names are never touched here.
    ''' </summary>
    Public Sub DeleteSheets()
        Dim sno As Integer

        ' Each sheet is found by name just before it is deleted, not by a stored position.
        ' Deleting a sheet can shift the positions of the sheets after it, so a position worked
        ' out earlier could point at the wrong sheet.
        If m重要事項説明用 = False Then
            ' Each name looked up here must exist in the template workbook. What SheetNo2 returns
            ' for a missing name is up to the library, so check that before renaming a template
            ' sheet.
            sno = Creator.SheetNo2("重要事項説明用")
            Creator.DeleteSheet(sno, 1)
        End If

        If m第1面 = False Then
            sno = Creator.SheetNo2("第1面")
            Creator.DeleteSheet(sno, 1)
        End If
        If m第2面 = False Then
            sno = Creator.SheetNo2("第2面")
            Creator.DeleteSheet(sno, 1)
        End If
        If m第3面 = False Then
            sno = Creator.SheetNo2("第3面")
            Creator.DeleteSheet(sno, 1)
        End If
        If m第4面 = False Then
            sno = Creator.SheetNo2("第4面")
            Creator.DeleteSheet(sno, 1)
        End If
        If m第5面 = False Then
            sno = Creator.SheetNo2("第5面")
            Creator.DeleteSheet(sno, 1)
        End If
        If m第6面 = False Then
            sno = Creator.SheetNo2("第6面")
            Creator.DeleteSheet(sno, 1)
        End If
        If m第7面 = False Then
            sno = Creator.SheetNo2("第7面")
            Creator.DeleteSheet(sno, 1)
        End If
        If m第8面 = False Then
            sno = Creator.SheetNo2("第8面")
            Creator.DeleteSheet(sno, 1)
        End If
        If m第9面 = False Then
            sno = Creator.SheetNo2("第9面")
            Creator.DeleteSheet(sno, 1)
        End If
        If m第10面 = False Then
            sno = Creator.SheetNo2("第10面")
            Creator.DeleteSheet(sno, 1)
        End If
        If m第11面 = False Then
            sno = Creator.SheetNo2("第11面")
            Creator.DeleteSheet(sno, 1)
        End If
        If m第12面 = False Then
            sno = Creator.SheetNo2("第12面")
            Creator.DeleteSheet(sno, 1)
        End If
        If m第13面 = False Then
            sno = Creator.SheetNo2("第13面")
            Creator.DeleteSheet(sno, 1)
        End If
        If m第14面 = False Then
            sno = Creator.SheetNo2("第14面")
            Creator.DeleteSheet(sno, 1)
        End If
        If m第15面 = False Then
            sno = Creator.SheetNo2("第15面")
            Creator.DeleteSheet(sno, 1)
        End If
        If m第16面 = False Then
            sno = Creator.SheetNo2("第16面")
            Creator.DeleteSheet(sno, 1)
        End If
        ' The two photo-sheet flags are separate, so the cover sheet can be kept or removed apart
        ' from the photo sheet itself.
        If m写真シート表紙 = False Then
            sno = Creator.SheetNo2("写真シート表紙")
            Creator.DeleteSheet(sno, 1)
        End If
        If m写真シート = False Then
            sno = Creator.SheetNo2("写真シート")
            Creator.DeleteSheet(sno, 1)
        End If
    End Sub
End Class
