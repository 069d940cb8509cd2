''' <summary>
''' Decides which sheets of a workbook survive printing and removes the rest. Nineteen Boolean
''' flags, one per sheet name, record whether a sheet is kept, and Object-typed properties read and
''' write them. DeleteSheets then looks up and deletes every sheet whose flag is False, working
''' through the Creator the caller passed in. A caller constructs the object with a Creator whose
''' workbook is already open, calls clear or sets the wanted flags, and only then calls
''' DeleteSheets.
''' </summary>
Public Class clsCheckPrintA
    ''' <summary>
    ''' DeleteSheets edits the workbook held by this Creator instance. The workbook must already be
    ''' loaded on it before deletion runs.
    ''' </summary>
    Friend WithEvents Creator As AdvanceSoftware.ExcelCreator.Creator

    ''' <summary>
    ''' Each flag is True when the sheet with the same name is to be kept. False is the default for
    ''' a new instance and the value after clear, and it means DeleteSheets removes that sheet. An
    ''' instance with no flags set therefore deletes all nineteen listed sheets.
    ''' </summary>
    Private m重要事項説明用 As Boolean
    Private m第1面 As Boolean
    Private m第2面 As Boolean
    Private m第3面 As Boolean
    Private m第4面 As Boolean
    Private m第5面 As Boolean
    Private m第6面 As Boolean
    Private m第7面 As Boolean
    Private m第8面 As Boolean
    Private m第9面 As Boolean
    Private m第10面 As Boolean
    Private m第11面 As Boolean
    Private m第12面 As Boolean
    Private m第13面 As Boolean
    Private m第14面 As Boolean
    Private m第15面 As Boolean
    Private m第16面 As Boolean
    Private m写真シート表紙 As Boolean
    Private m写真シート As Boolean

    Public Sub New(ByRef pCreator As AdvanceSoftware.ExcelCreator.Creator)
        Creator = pCreator
    End Sub

    ''' <summary>
    ''' Sets every flag back to False so one instance can be reused for another run. After this
    ''' call, DeleteSheets would delete all nineteen sheets unless some flags are set to True again.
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
    ''' The property is typed Object so callers can assign loose values; the getter returns the
    ''' Boolean boxed. The setter's CBool turns "True" or any nonzero number into True, and 0 or
    ''' Nothing into False. A non-Boolean string such as "abc" throws InvalidCastException, and the
    ''' field keeps its old value.
    ''' </summary>
    Public Property 重要事項説明用 As Object
        Get
            Return m重要事項説明用
        End Get
        Set(value As Object)
            m重要事項説明用 = CBool(value)
        End Set
    End Property

    ''' <summary>
    ''' Each numbered sheet property follows the same CBool pattern. Only its own field changes, so
    ''' flags can be set in any order and any number of times before DeleteSheets.
    ''' </summary>
    Public Property 第1面 As Object
        Get
            Return m第1面
        End Get
        Set(value As Object)
            m第1面 = CBool(value)
        End Set
    End Property

    Public Property 第2面 As Object
        Get
            Return m第2面
        End Get
        Set(value As Object)
            m第2面 = CBool(value)
        End Set
    End Property

    Public Property 第3面 As Object
        Get
            Return m第3面
        End Get
        Set(value As Object)
            m第3面 = CBool(value)
        End Set
    End Property

    Public Property 第4面 As Object
        Get
            Return m第4面
        End Get
        Set(value As Object)
            m第4面 = CBool(value)
        End Set
    End Property

    Public Property 第5面 As Object
        Get
            Return m第5面
        End Get
        Set(value As Object)
            m第5面 = CBool(value)
        End Set
    End Property

    Public Property 第6面 As Object
        Get
            Return m第6面
        End Get
        Set(value As Object)
            m第6面 = CBool(value)
        End Set
    End Property

    Public Property 第7面 As Object
        Get
            Return m第7面
        End Get
        Set(value As Object)
            m第7面 = CBool(value)
        End Set
    End Property

    Public Property 第8面 As Object
        Get
            Return m第8面
        End Get
        Set(value As Object)
            m第8面 = CBool(value)
        End Set
    End Property

    Public Property 第9面 As Object
        Get
            Return m第9面
        End Get
        Set(value As Object)
            m第9面 = CBool(value)
        End Set
    End Property

    Public Property 第10面 As Object
        Get
            Return m第10面
        End Get
        Set(value As Object)
            m第10面 = CBool(value)
        End Set
    End Property

    Public Property 第11面 As Object
        Get
            Return m第11面
        End Get
        Set(value As Object)
            m第11面 = CBool(value)
        End Set
    End Property

    Public Property 第12面 As Object
        Get
            Return m第12面
        End Get
        Set(value As Object)
            m第12面 = CBool(value)
        End Set
    End Property

    Public Property 第13面 As Object
        Get
            Return m第13面
        End Get
        Set(value As Object)
            m第13面 = CBool(value)
        End Set
    End Property

    Public Property 第14面 As Object
        Get
            Return m第14面
        End Get
        Set(value As Object)
            m第14面 = CBool(value)
        End Set
    End Property

    Public Property 第15面 As Object
        Get
            Return m第15面
        End Get
        Set(value As Object)
            m第15面 = CBool(value)
        End Set
    End Property

    Public Property 第16面 As Object
        Get
            Return m第16面
        End Get
        Set(value As Object)
            m第16面 = CBool(value)
        End Set
    End Property

    ''' <summary>
    ''' The two photo-sheet flags are separate, so the photo sheet's cover and the photo sheet can
    ''' be kept or dropped independently.
    ''' </summary>
    Public Property 写真シート表紙 As Object
        Get
            Return m写真シート表紙
        End Get
        Set(value As Object)
            m写真シート表紙 = CBool(value)
        End Set
    End Property

    Public Property 写真シート As Object
        Get
            Return m写真シート
        End Get
        Set(value As Object)
            m写真シート = CBool(value)
        End Set
    End Property

    ''' <summary>
    ''' Checks the flags in a fixed order and deletes each sheet whose flag is False. Each check is
    ''' independent of the others, so with only 第1面 and 写真シート set True, the other seventeen sheets
    ''' are removed. Sheets whose names are not in this list are never touched.
    ''' </summary>
    Public Sub DeleteSheets()
        Dim sno As Integer
        ' The index is looked up by name just before each deletion rather than computed once up
        ' front. Removing one sheet can shift the positions of the sheets after it.
        If m重要事項説明用 = False Then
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
        If m写真シート表紙 = False Then
            sno = Creator.SheetNo2("写真シート表紙")
            Creator.DeleteSheet(sno, 1)
        End If
        ' After this final check, the workbook keeps only the listed sheets whose flags are True,
        ' plus any sheets outside this list.
        If m写真シート = False Then
            sno = Creator.SheetNo2("写真シート")
            Creator.DeleteSheet(sno, 1)
        End If
    End Sub
End Class
