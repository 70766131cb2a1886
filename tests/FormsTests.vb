''' <summary>
''' Tests each window's work through the default instances that the program itself shows. Clicks
''' are raised through the controls' protected On... methods, as a form that is not shown ignores
''' PerformClick.
''' </summary>
Public Class FormsTests

    ''' <summary>
    ''' Fires the named protected instance method, such as OnClick or OnTick, with EventArgs.Empty,
    ''' running the handlers a real click or tick would.
    ''' </summary>
    Private Shared Sub Raise(target As Object, method As String)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartMakesForm1sDefaultInstanceTheMainForm()
        ' Runs the startup step that assigns the main form, without starting the message loop.
        GetType(MyApplication).GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(MyProject.Application, Nothing)
        Dim mainForm = GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Same object, so the main form is the default instance the other tests drive.
        Assert.Same(MyProject.Forms.Form1, mainForm.GetValue(MyProject.Application))
    End Sub

    <Fact>
    Public Sub Form1OpensEachWindowWithItsArt()
        Dim f = MyProject.Forms
        ' Each Form1 label maps to the window its click must show, read through a function after
        ' the click.
        Dim opened As New Dictionary(Of Windows.Forms.Label, Func(Of Windows.Forms.Form)) From {
            {f.Form1.Label1, Function() f.Form11}, {f.Form1.Label3, Function() f.Form8},
            {f.Form1.Label4, Function() f.Form5}, {f.Form1.Label5, Function() f.Form3}, {f.Form1.Label6, Function() f.Form2}}
        For Each pair In opened
            Raise(pair.Key, "OnClick")
            Assert.True(pair.Value.Invoke().Visible, pair.Key.Text)
        Next
        ' Once shown, Form2 and Form3 must have their pictures loaded.
        Assert.NotNull(f.Form2.PictureBox1.Image)
        Assert.NotNull(f.Form3.PictureBox2.Image)
    End Sub

    <Fact>
    Public Sub ItalianFlagSetsItalianTexts()
        Dim f = MyProject.Forms
        ' One click on Form3's PictureBox2 must rewrite texts on five windows at once.
        Raise(f.Form3.PictureBox2, "OnClick")
        Assert.Equal("Lingua:Italiana", f.Form1.Label2.Text)
        Assert.Equal("impostazioni", f.Form1.Label5.Text)
        Assert.Equal("Impostazioni", f.Form3.Text)
        Assert.Equal("Selezionare un Browser (installato):", f.Form5.Label1.Text)
        Assert.Equal("Pulisci", f.Form8.Button1.Text)
        Assert.Equal("Velocizzatore di Internet", f.Form11.Label2.Text)
    End Sub

    <Fact>
    Public Sub BritishFlagSetsEnglishTextsBack()
        Dim f = MyProject.Forms
        ' Switches to Italian first, so the checks prove PictureBox3 restores English rather than
        ' reading untouched texts.
        Raise(f.Form3.PictureBox2, "OnClick")
        Raise(f.Form3.PictureBox3, "OnClick")
        Assert.Equal("Language: English", f.Form1.Label2.Text)
        Assert.Equal("Tools", f.Form1.Label5.Text)
        Assert.Equal("tools", f.Form3.Text)
        Assert.Equal("Choose Browser(Installed):", f.Form5.Label1.Text)
        Assert.Equal("Clean", f.Form8.Button1.Text)
        Assert.Equal("Other Functions :", f.Form11.Text)
    End Sub

    <Fact>
    Public Sub AutoCleaningSwitchStopsAndStartsForm1sTimer()
        Dim f = MyProject.Forms
        ' Timer1 starts enabled; each PictureBox4 click toggles it along with Label5, so two
        ' clicks restore the start.
        Assert.True(f.Form1.Timer1.Enabled)
        Raise(f.Form3.PictureBox4, "OnClick")
        Assert.Equal("Auto-Cleaning Off", f.Form3.Label5.Text)
        Assert.False(f.Form1.Timer1.Enabled)
        Raise(f.Form3.PictureBox4, "OnClick")
        Assert.Equal("Auto-Cleaning On", f.Form3.Label5.Text)
        Assert.True(f.Form1.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub CleanAndEachTickEmptyTheTempFolder()
        Dim temp = IO.Path.GetTempPath()
        ' CleanTemp deletes everything under the temp path, so the test requires TMPDIR to point
        ' at a scratch folder.
        Assert.False(String.IsNullOrEmpty(Environment.GetEnvironmentVariable("TMPDIR")), "run the tests with TMPDIR set to a scratch folder")
        ' Repeats the fixture through Form8's button and through a Form1 tick, since both reach
        ' CleanTemp.
        For Each clean As Action In {Sub() Raise(MyProject.Forms.Form8.Button1, "OnClick"), Sub() Raise(MyProject.Forms.Form1.Timer1, "OnTick")}
            IO.File.WriteAllText(IO.Path.Combine(temp, "a.tmp"), "a")
            IO.Directory.CreateDirectory(IO.Path.Combine(temp, "sub"))
            IO.File.WriteAllText(IO.Path.Combine(temp, "sub", "b.tmp"), "b")
            clean()
            ' The file, the subfolder and its file must all be gone.
            Assert.Empty(IO.Directory.GetFileSystemEntries(temp))
            ' A second run on the empty folder must not throw, and the folder itself must remain.
            clean()
            Assert.True(IO.Directory.Exists(temp))
        Next
    End Sub
End Class
