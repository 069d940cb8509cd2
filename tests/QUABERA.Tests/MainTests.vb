Imports System.IO
Imports System.Xml.Serialization
Imports QUABERA.clsConst

''' <summary>
''' The main window: lists the cases of the data folder, opens one, edits its sections, saves it.
''' </summary>
Public Class MainTests

    ''' <summary>
    ''' Searches all nested controls for the name and casts the match; Single throws on zero or
    ''' several matches, so a renamed or duplicated control fails at once.
    ''' </summary>
    Friend Shared Function Find(Of T As Control)(ByVal pParent As Control, ByVal pName As String) As T
        Return CType(pParent.Controls.Find(pName, True).Single(), T)
    End Function

    ''' <summary>
    ''' Opens a case in a new main window as a user does: picks it in the list and presses 開く.
    ''' </summary>
    Friend Shared Function OpenInMain(ByVal pName As String) As QUABERA.frmMain
        Dim main As New QUABERA.frmMain
        ' Show runs the window's Load handler before lstCase is used, so the list already holds
        ' the cases when the name is selected.
        main.Show()
        Find(Of ListBox)(main, "lstCase").SelectedItem = pName
        Dialogs.Press(main, "btnOpen_Click")
        Return main
    End Function

    ''' <summary>
    ''' Chooses a section in the main window and returns the screen it shows.
    ''' </summary>
    Friend Shared Function ShowSection(ByVal pMain As Form, ByVal pLabel As String) As Form
        Find(Of ListBox)(pMain, "lstSection").SelectedItem = pLabel
        ' Choosing a label must leave exactly one child form visible in pnlInput; Single fails if
        ' none or several are shown.
        Return Find(Of Panel)(pMain, "pnlInput").Controls.Cast(Of Form)().Single(Function(f) f.Visible)
    End Function

    ''' <summary>
    ''' Serialises any object to XML text, so sections read from different files compare by content
    ''' rather than by reference.
    ''' </summary>
    Private Shared Function Xml(ByVal pValue As Object) As String
        Dim sw As New StringWriter()
        Call New XmlSerializer(pValue.GetType()).Serialize(sw, pValue)
        Return sw.ToString()
    End Function

    Public Shared ReadOnly Property Cases As IEnumerable(Of Object())
        Get
            ' Each row gives the input type, the field name and list label of two sections to
            ' edit, then every label lstSection must show for that type, in order.
            Return {
                New Object() {InputType.A, "A02", TypeA_Inspection02, "A03", TypeA_Inspection03, New String() {TypeA_Inspection02, TypeA_Inspection03, TypeA_Inspection04_2,
                    TypeA_Inspection05, TypeA_Inspection06, TypeA_Inspection09, TypeA_Inspection10, TypeA_Inspection11,
                    TypeA_Inspection12, TypeA_Inspection14, TypeA_Inspection16, TypeA_Inspection17}},
                New Object() {InputType.B, "B02", TypeB_Inspection02, "B03", TypeB_Inspection03, New String() {TypeB_Inspection01, TypeB_Inspection02, TypeB_Inspection03,
                    TypeB_Inspection04, TypeB_Inspection05, TypeB_Inspection06, TypeB_Inspection07, TypeB_Inspection08,
                    TypeB_Inspection09, TypeB_Inspection10, TypeB_Inspection11, TypeB_Inspection12, TypeB_Inspection13,
                    TypeB_Inspection14, TypeB_Inspection15, TypeB_Inspection16, TypeB_Inspection17, TypeB_Inspection18,
                    TypeB_Inspection19, TypeB_Inspection20, TypeB_Inspection22, TypeB_Inspection23}}}
        End Get
    End Property

    <Theory>
    <MemberData(NameOf(Cases))>
    Public Sub OpensEditsAndSavesACase(ByVal pType As InputType, ByVal pFirst As String, ByVal pFirstLabel As String, ByVal pSecond As String, ByVal pSecondLabel As String, ByVal pLabels As String())
        Dim folder As String = TestCases.NewDataFolder()
        Dim written As QUABERA.Inspection = TestCases.NewCase(pType, "調査邸")
        Dim caseFolder As String = TestCases.WriteCase(folder, written)
        ' An empty folder beside the case must not show up in lstCase, which is checked to hold
        ' only 調査邸.
        Directory.CreateDirectory(Path.Combine(folder, SAVE_DIR, "空のフォルダ"))

        Dim main As QUABERA.frmMain = OpenInMain("調査邸")
        Try
            Assert.Equal({"調査邸"}, Find(Of ListBox)(main, "lstCase").Items.Cast(Of String)())
            Assert.Equal(pLabels, Find(Of ListBox)(main, "lstSection").Items.Cast(Of String)())
            ' Read put the case's data on the screens.
            Dim first As Form = ShowSection(main, pFirstLabel)
            ' The first section's Bikou box shows the value that was written, read from A02 or B02
            ' by type.
            Assert.Equal(If(pType = InputType.A, written.A02.Bikou, written.B02.Bikou), Find(Of TextBox)(first, "Bikou").Text)

            ' 保存 waits for a change on a screen (the events that AddEvent registers).
            Dim btnSave As Button = Find(Of Button)(main, "btnSave")
            Assert.False(btnSave.Enabled)
            Find(Of TextBox)(first, "Bikou").Text = "書き換えた備考"
            Assert.True(btnSave.Enabled)
            ' Ticking Result3 on the second section must save its Result as 3.
            Find(Of RadioButton)(ShowSection(main, pSecondLabel), "Result3").Checked = True
            Assert.Equal({"保存しました。"}, Dialogs.Answer(Sub() Dialogs.Press(main, "btnSave_Click")))
        Finally
            main.Close()
        End Try

        Dim saved As QUABERA.Inspection = TestCases.ReadCase(caseFolder)
        Dim savedType As Type = saved.GetType()
        ' The theory's field names are looked up by reflection; late binding on the returned
        ' Object then reaches Bikou and Result.
        Assert.Equal("書き換えた備考", savedType.GetField(pFirst).GetValue(saved).Bikou)
        Assert.Equal(3, savedType.GetField(pSecond).GetValue(saved).Result)
        ' Sections without a screen, and the other type's, keep what SAVE.xml held.
        For Each field As String In {"Info", "A01", "A04_1", "A07", "A08", "A13", "B24", If(pType = InputType.A, "B02", "A02")}
            ' Comparing whole XML texts means any member altered by the read and write round trip
            ' fails the test.
            Assert.Equal(Xml(savedType.GetField(field).GetValue(written)), Xml(savedType.GetField(field).GetValue(saved)))
        Next
        ' A result left unanswered (0) on a screen is saved as 0 again.
        For Each field In savedType.GetFields().Where(Function(f) f.Name <> pSecond AndAlso f.FieldType.GetField("Result") IsNot Nothing)
            ' Covers each field whose type declares a Result field, apart from the one set to 3,
            ' including the other type's sections.
            Dim result As Reflection.FieldInfo = field.FieldType.GetField("Result")
            Assert.Equal(result.GetValue(field.GetValue(written)), result.GetValue(field.GetValue(saved)))
        Next
    End Sub

    <Fact>
    Public Sub SavingAgainChangesNoOtherSection()
        Dim folder As String = TestCases.NewDataFolder()
        Dim caseFolder As String = TestCases.WriteCase(folder, TestCases.NewCase(InputType.A, "再保存邸"))
        Dim main As QUABERA.frmMain = OpenInMain("再保存邸")
        Dim before, after As QUABERA.Inspection
        Try
            ' The first save sets the baseline, so anything saving alone rewrites is not counted;
            ' the second must differ from it only in A10.
            Dialogs.Answer(Sub() Dialogs.Press(main, "btnSave_Click"))
            before = TestCases.ReadCase(caseFolder)
            Find(Of TextBox)(ShowSection(main, TypeA_Inspection10), "Bikou").Text = "外壁の備考"
            Dialogs.Answer(Sub() Dialogs.Press(main, "btnSave_Click"))
            after = TestCases.ReadCase(caseFolder)
        Finally
            main.Close()
        End Try
        Assert.Equal("外壁の備考", after.A10.Bikou)
        For Each field In GetType(QUABERA.Inspection).GetFields().Where(Function(f) f.Name <> "A10")
            Assert.Equal(Xml(field.GetValue(before)), Xml(field.GetValue(after)))
        Next
    End Sub

    <Fact>
    Public Sub EachItemOfTypeASection16SavesItsOwnText()
        Dim caseFolder As String = TestCases.WriteCase(TestCases.NewDataFolder(), TestCases.NewCase(InputType.A, "設備邸"))
        Dim main As QUABERA.frmMain = OpenInMain("設備邸")
        Try
            Dim screen As Form = ShowSection(main, TypeA_Inspection17)
            Find(Of RadioButton)(screen, "Check1_2").Checked = True
            ' Each item has its own radio and text box; distinct texts show that item 1's text
            ' does not land in item 2 or the reverse.
            Find(Of TextBox)(screen, "Check1_a").Text = "台所"
            Find(Of RadioButton)(screen, "Check2_2").Checked = True
            Find(Of TextBox)(screen, "Check2_a").Text = "浴室"
            Dialogs.Answer(Sub() Dialogs.Press(main, "btnSave_Click"))
        Finally
            main.Close()
        End Try
        Dim saved As QUABERA.Inspection = TestCases.ReadCase(caseFolder)
        Assert.Equal({"台所", "浴室"}, {saved.A17.Check1_a, saved.A17.Check2_a})
    End Sub

    <Fact>
    Public Sub SettingsOpenFromTheMainWindowWhichThenListsTheNewFolder()
        Dim other As String = TestCases.NewDataFolder()
        TestCases.WriteCase(other, TestCases.NewCase(InputType.B, "別フォルダ邸"))
        ' The second fresh folder is expected to become current, so the window opens with an empty
        ' list while the case sits in the first.
        TestCases.NewDataFolder()
        Dim main As New QUABERA.frmMain
        main.Show()
        Try
            Assert.Empty(Find(Of ListBox)(main, "lstCase").Items)
            Dialogs.Answer(Sub() Dialogs.Press(main, "btnConfig_Click"), pOther:=
                Sub(f)
                    Find(Of TextBox)(f, "txtSaveFolder").Text = other
                    Dialogs.Answer(Sub() Dialogs.Press(f, "btnSave_Click"))
                    f.Close()
                End Sub)
            Assert.Equal({"別フォルダ邸"}, Find(Of ListBox)(main, "lstCase").Items.Cast(Of String)())
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PrintOpensForTheCaseWithTheScreensSaved()
        TestCases.WriteCase(TestCases.NewDataFolder(), TestCases.NewCase(InputType.A, "印刷邸"))
        Dim main As QUABERA.frmMain = OpenInMain("印刷邸")
        Dim printed As QUABERA.Inspection = Nothing
        Try
            Find(Of TextBox)(ShowSection(main, TypeA_Inspection02), "Bikou").Text = "印刷前の備考"
            Dialogs.Answer(Sub() Dialogs.Press(main, "btnPrint_Click"), pOther:=
                Sub(f)
                    ' The print form's Data is read by reflection: it must already hold the text
                    ' typed on the screen although 保存 was never pressed.
                    printed = CType(f.GetType().GetField("Data", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), QUABERA.Inspection)
                    f.Close()
                End Sub)
        Finally
            main.Close()
        End Try
        Assert.Equal("印刷前の備考", printed.A02.Bikou)
    End Sub

End Class
