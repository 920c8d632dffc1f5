' The jobs of the main window, through My.MyApplication as the program's Main joins them.
Public Class MainWindowTests

    ''' <summary>
    ''' Selects instance members that are not public, such as the protected OnCreateMainForm method
    ''' and MainForm property of WindowsFormsApplicationBase.
    ''' </summary>
    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    ' My.MyApplication is Friend: made here as the compiler's Main makes it.
    Private Shared Function NewApplication() As WindowsFormsApplicationBase
        Dim type = GetType(Form1).Assembly.GetType("SampleDNB.My.MyApplication")
        ' The True argument lets Activator call a constructor that is not public.
        Return DirectCast(Activator.CreateInstance(type, True), WindowsFormsApplicationBase)
    End Function

    Private Shared Function CreateMainForm() As Form
        Dim app = NewApplication()
        ' Runs the override that assigns MainForm, then reads that property back; Run is never
        ' called, so no message loop starts.
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Return DirectCast(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", Hidden).GetValue(app), Form)
    End Function

    Private Shared Function Named(parent As Control, name As String) As Control
        ' Searches every descendant; Single throws when the name is missing or appears more than
        ' once, so each lookup also proves the name is unique.
        Return parent.Controls.Find(name, True).Single()
    End Function

    <Fact>
    Public Sub StartShowsTheMainWindowWithItsRibbon()
        Using form = CreateMainForm()
            ' Showing the form creates the handles, and only then do the ribbon stubs'
            ' OnCreateControl methods build the child controls that Named searches.
            form.Show()
            Assert.Equal("Form1", form.Text)
            Assert.NotNull(DirectCast(Named(form, "StartButton"), Button).Image)
            Dim tab = DirectCast(Named(form, "OrganisationTab"), RadioButton)
            Assert.Equal("Organization", tab.Text)
            Assert.True(tab.Checked)
            Dim bar = Named(form, "OrganizationCreateBar")
            Assert.True(bar.Visible)
            Assert.Contains(bar.Controls.OfType(Of Control)(), Function(title) title.Text = "Create" AndAlso title.Visible)
            Assert.Equal("Test2", Named(bar, "ButtonItem2").Text)
            Assert.Equal("Test1", Named(bar, "ButtonItem1").Text)
            Dim groupTitle = Named(form, "ImageTabItemGroup")
            Assert.Equal("Image Tools", groupTitle.Text)
            Assert.True(groupTitle.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub StartButtonOpensItsMenu()
        Using form = CreateMainForm()
            form.Show()
            Dim start = DirectCast(Named(form, "StartButton"), Button)
            ' PerformClick raises Click, and the ButtonItem stub answers it by showing its
            ' ContextMenuStrip when AutoExpandOnClick is set.
            start.PerformClick()
            Dim menu = start.ContextMenuStrip
            Assert.True(menu.Visible)
            ' Single requires exactly one host, so the Start button must have one sub item;
            ' labelItem8 is searched inside that sub item's control.
            Dim content = menu.Items.OfType(Of ToolStripControlHost)().Single().Control
            Assert.Equal("Recent Documents", Named(content, "labelItem8").Text)
            menu.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowEndsTheProgram()
        Dim app = NewApplication()
        Dim shutDown = False
        AddHandler app.Shutdown, Sub() shutDown = True
        ' Run blocks in the message loop, so this timer closes Form1 from inside it after 200 ms;
        ' it stops first so that a second tick cannot look for a form that is already gone.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    Application.OpenForms.OfType(Of Form1)().Single().Close()
                                End Sub
        closer.Start()
        ' Run shows the main form and returns once it closes, raising Shutdown on the way out,
        ' which sets the flag checked below.
        app.Run(New String() {})
        Assert.True(shutDown)
        Assert.Empty(Application.OpenForms.OfType(Of Form1)())
    End Sub

End Class
