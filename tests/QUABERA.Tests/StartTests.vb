Imports System.Reflection

''' <summary>
''' The start as My.MyApplication runs it: the licence check refuses, so tests begin behind it.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Loads My.MyApplication by name from the program's assembly; the True lets Activator use a
    ''' non-public constructor.
    ''' </summary>
    Private Shared Function CreateApplication() As Object
        Dim appType As Type = GetType(QUABERA.frmMain).Assembly.GetType("QUABERA.My.MyApplication")
        Return Activator.CreateInstance(appType, True)
    End Function

    ''' <summary>
    ''' Runs the named create method with no arguments, then reads the property that method fills,
    ''' so the method must run first.
    ''' </summary>
    Private Shared Function CallCreate(app As Object, method As String, prop As String) As Form
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        app.GetType().GetMethod(method, flags).Invoke(app, Nothing)
        Return CType(app.GetType().GetProperty(prop, flags).GetValue(app), Form)
    End Function

    <Fact>
    Public Sub CreatesTheMainFormBehindTheLicenceCheck()
        ' Confirms the licence check refuses, so the main form below is built without passing it.
        Assert.False(New Activation.Activation().Check(""))

        Dim main As Form = CallCreate(CreateApplication(), "OnCreateMainForm", "MainForm")

        Assert.IsType(Of QUABERA.frmMain)(main)
        main.Show()
        ' Pumping messages lets the form's Load handlers run before it is closed.
        Application.DoEvents()
        main.Close()
    End Sub

    <Fact>
    Public Sub SplashShowsTheAssemblyAttributes()
        Dim splash As Form = CallCreate(CreateApplication(), "OnCreateSplashScreen", "SplashScreen")

        splash.Show()
        Application.DoEvents()
        Dim texts As New List(Of String)
        ' Searches nested controls; the product label comes first, matching the order asserted
        ' below.
        For Each c As Control In splash.Controls.Find("lblProduct", True).Concat(splash.Controls.Find("lblCopyright", True))
            texts.Add(c.Text)
        Next
        splash.Close()
        Assert.Equal({"QUABERA", "Copyright (C) QUABERA"}, texts)
    End Sub

End Class
