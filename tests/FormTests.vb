<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the shared default Form1 through its buttons and answers each modal window it opens; the
''' tests share Forms.Form1 and Application.OpenForms, which is why parallel runs are disabled.
''' </summary>
Public Class FormTests

    ' Shows the default Form1 and clicks one of its buttons; while the modal windows that the
    ' click opens run, a timer hands each new one to answer.
    Private Shared Sub Click(ByVal button As Func(Of Anti_Virii.Form1, Button), ByVal answer As Action(Of Form))
        ' Forms.Form1 is the one default instance, so TextBox1 text set in one call is still there
        ' in the next.
        Dim main As Anti_Virii.Form1 = Forms.Form1
        Dim answered As New List(Of Form)
        ' PerformClick blocks while a modal window runs its own message loop, and this Tick still
        ' fires inside that loop, so the answer runs from here.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each window As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       ' The answered list keeps a window that is still open on a
                                       ' later tick from being answered a second time.
                                       If window IsNot main AndAlso Not answered.Contains(window) Then
                                           answered.Add(window)
                                           answer(window)
                                       End If
                                   Next
                               End Sub
        main.Show()
        timer.Start()
        button(main).PerformClick()
        ' Click has returned by now, so every modal window it opened has closed.
        timer.Dispose()
    End Sub

    Private Shared Function Titles(ByVal text As String) As List(Of String)
        Dim seen As New List(Of String)
        Forms.Form1.TextBox1.Text = text
        Click(Function(main) main.Button2, Sub(box)
                                               ' This keeps the text after the last "- " in the
                                               ' title, so "Scan - Infected File" gives "Infected
                                               ' File".
                                               seen.Add(box.Text.Substring(box.Text.LastIndexOf("- ") + 2))
                                               box.Close()
                                           End Sub)
        Return seen
    End Function

    Private Shared Function Find(Of T As Control)(ByVal window As Form, ByVal test As Func(Of T, Boolean)) As T
        ' First throws when nothing matches, which fails the calling test.
        Return window.Controls.OfType(Of T).First(test)
    End Function

    <Fact>
    Sub StartShowsTheMainWindow()
        Dim shown As Form = Nothing
        Dim seen As New List(Of Form)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' Stopping first makes the handler run once; Run blocks until
                                   ' the main window closes, so the tick closes it.
                                   timer.Stop()
                                   shown = Forms.Form1
                                   seen.AddRange(Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible))
                                   shown.Close()
                               End Sub
        timer.Start()
        Call New MyApplication().Run(New String() {})
        ' Exactly one visible window is expected, and it must be the default Form1 instance.
        Assert.Same(shown, seen.Single())
    End Sub

    <Fact>
    Sub ChooseFileWritesItsMd5()
        Dim path As String = System.IO.Path.GetTempFileName()
        File.WriteAllText(path, "abc")
        Forms.Form1.TextBox1.Text = "kept"
        ' Cancel must leave the earlier text in TextBox1.
        Click(Function(main) main.Button1, Sub(dialog) Find(Of Button)(dialog, Function(b) b.Text = "Cancel").PerformClick())
        Assert.Equal("kept", Forms.Form1.TextBox1.Text)
        Click(Function(main) main.Button1, Sub(dialog)
                                               Dim label As Label = Find(Of Label)(dialog, Function(l) l.Text = "File name:")
                                               ' The file name box has no text of its own, so it is
                                               ' found as the ComboBox on the same row as the "File
                                               ' name:" label.
                                               Find(Of ComboBox)(dialog, Function(box) box.Top = label.Top).Text = path
                                               Find(Of Button)(dialog, Function(b) b.Text = "Open").PerformClick()
                                           End Sub)
        Assert.Equal("900150983cd24fb0d6963f7d28e17f72", Forms.Form1.TextBox1.Text)
        File.Delete(path)
    End Sub

    <Fact>
    Sub ScanShowsTheThreatOrCompletes()
        ' The uppercase form of the first hash gives "Scanning Complete", so the match is
        ' case-sensitive and depends on Button1 writing lowercase.
        Assert.Equal({"Infected File"}, Titles("3174b40e8c115e24ca1dff98c3ab2608"))
        Assert.Equal({"Infected File"}, Titles("ba52e55841d80c9df53ab8c089c38259"))
        Assert.Equal({"Scanning Complete"}, Titles("3174B40E8C115E24CA1DFF98C3AB2608"))
    End Sub

    <Fact>
    Sub AboutShowsWebsiteAndSignatures()
        Dim shown As Anti_Virii.about = Nothing
        Click(Function(main) main.Button3, Sub(window)
                                               shown = window
                                               Assert.Equal(Forms.Form1.website1, shown.LinkLabel1.Text)
                                               Assert.Equal(Forms.Form1.vsig, shown.Label5.Text)
                                               ' Button1 must close the about window; otherwise
                                               ' Click would never return and Visible could not be
                                               ' checked.
                                               shown.Button1.PerformClick()
                                           End Sub)
        Assert.False(shown.Visible)
    End Sub
End Class
