' The forms share one display and their default instances, so their tests run in one class, one at a time.
Public Class FormTests

    Private Shared ReadOnly Settings As Configuration.ApplicationSettingsBase = GetType(login).Assembly.GetType("Selveria.My.MySettings").GetProperty("Default").GetValue(Nothing)

    ' Mono's settings provider reads the config beside the entry assembly, which a test domain lacks, so each test
    ' hands the settings the password that the test domain's config, the shipped App.config, gives.
    Public Sub New()
        Dim section As Configuration.ClientSettingsSection = Configuration.ConfigurationManager.GetSection("applicationSettings/Selveria.My.MySettings")
        Settings("jelszo") = section.Settings.Get("jelszo").Value.ValueXml.InnerText
    End Sub

    ' Raises KeyDown on the box, the way a user's Enter key reaches login's handler.
    Private Shared Sub PressEnter(box As Control)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Shared Function OpenForm1() As Form1
        Return Application.OpenForms.OfType(Of Form1)().SingleOrDefault()
    End Function

    <Fact>
    Public Sub ProgramStartsAtLoginAndRunsUntilItsLastWindowCloses()
        Dim app As Object = Activator.CreateInstance(GetType(Form1).Assembly.GetType("Selveria.My.MyApplication"), True)
        Dim startedAtLogin = False, runsOnForm1 = False
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim window = Application.OpenForms.OfType(Of login)().SingleOrDefault()
                If window IsNot Nothing Then
                    startedAtLogin = True
                    window.Controls("TextBox1").Text = "haliali"
                    PressEnter(window.Controls("TextBox1"))
                Else
                    timer.Stop()
                    runsOnForm1 = OpenForm1() IsNot Nothing
                    OpenForm1()?.Close()
                End If
            End Sub
        timer.Start()
        app.Run(New String() {})
        Assert.True(startedAtLogin AndAlso runsOnForm1)
    End Sub

    <Fact>
    Public Sub RightPasswordShowsForm1AndClosesLogin()
        ' The password is the jelszo setting of the config file, not a word in the code; with no setting, an empty box is refused.
        Settings("jelszo") = "masik"
        Dim window As New login()
        window.Show()
        Dim box = window.Controls("TextBox1")
        box.Text = "haliali"
        PressEnter(box)
        Assert.Equal("", box.Text)
        Settings("jelszo") = Nothing
        PressEnter(box)
        Assert.False(window.IsDisposed)
        Settings("jelszo") = "masik"
        box.Text = "masik"
        PressEnter(box)
        Assert.True(window.IsDisposed)
        Dim main = OpenForm1()
        Assert.True(main IsNot Nothing AndAlso main.Visible)
        main.Close()
    End Sub

    <Fact>
    Public Sub WrongPasswordsClearTheBoxThenTheFourthEnterClosesLoginUnchecked()
        Dim window As New login()
        window.Show()
        Dim box = window.Controls("TextBox1")
        For i = 1 To 3
            box.Text = "rossz"
            PressEnter(box)
            Assert.Equal("", box.Text)
            Assert.True(window.Visible)
        Next
        box.Text = "haliali"
        PressEnter(box)
        Assert.True(window.IsDisposed)
        Assert.Null(OpenForm1())
    End Sub

    Private Shared Sub AssertRow(legend As Form, swatch As String, caption As String, colour As Color)
        Assert.Equal(colour.ToArgb(), legend.Controls(swatch).BackColor.ToArgb())
        Assert.InRange(legend.Controls(caption).Top, legend.Controls(swatch).Top, legend.Controls(swatch).Bottom)
    End Sub

    <Fact>
    Public Sub ColourButtonOpensTheLegendWithItsSwatches()
        Dim main As New Form1()
        main.Show()
        CType(main.Controls("Button1"), Button).PerformClick()
        Dim legend = Application.OpenForms.OfType(Of szinmagyarazat)().Single()
        AssertRow(legend, "Label1", "Label2", Color.FromArgb(255, 153, 102))
        AssertRow(legend, "Label4", "Label3", Color.FromArgb(255, 221, 0))
        AssertRow(legend, "Label8", "Label7", Color.FromArgb(55, 225, 95))
        AssertRow(legend, "Label6", "Label5", Color.FromArgb(192, 192, 192))
        legend.Close()
        main.Close()
    End Sub
End Class
