''' <summary>
''' Drives Form1 through its menu items the way a user would and checks the outcome: clearing the
''' inputs after a Yes/No prompt, writing export files, closing, and opening Form2. FilledForm puts
''' the same values in every input. Export points the current directory at a fresh temp folder
''' before clicking export, so the tests read the results through relative Exports/Notes paths. A
''' menu click that shows a message box blocks until the box closes, so Answer must be called before
''' that click; its timer then clicks the chosen button from inside the box's message loop.
''' </summary>
Public Class Form1Tests

    ' Answers the next message box by clicking its button with this text, as a user would.
    Private Shared Sub Answer(button As String)
        ' A Windows Forms timer ticks on the UI thread's message loop, including the loop a modal
        ' box runs, and it retries every 100 ms until a matching button appears.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' ToList copies the open forms first, because the click closes the dialog and
                ' would otherwise change OpenForms during the loop.
                For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    For Each choice In dialog.Controls.OfType(Of Button)().Where(Function(b) b.Text = button).ToList()
                        ' Stopping the timer before the click keeps a later tick from clicking a
                        ' button in a second dialog.
                        timer.Stop()
                        choice.PerformClick()
                        Return
                    Next
                Next
            End Sub
        timer.Start()
    End Sub

    Private Shared Function FilledForm(maximized As String) As Form1
        Dim form As New Form1()
        form.TextBox1.Text = "Notes"
        form.TextBox2.Text = "Keeps notes"
        form.TextBox3.Text = "1.2"
        form.TextBox4.Text = "640"
        form.TextBox5.Text = "480"
        form.ComboBox1.Text = maximized
        form.TextBox6.Text = "<p>Hello</p>"
        Return form
    End Function

    Private Shared Sub Export(maximized As String)
        ' A new random folder per call means no earlier export's files can satisfy the asserts.
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Using form = FilledForm(maximized)
            form.ExportAppToolStripMenuItem.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub StartOpensForm1()
        Dim title As String = Nothing
        ' The tick fires once the entry point's message loop is running; closing Form1 ends that
        ' loop, so Invoke returns.
        Dim timer As New Timer With {.Interval = 500}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                Dim main = Application.OpenForms.OfType(Of Form1)().Single()
                title = main.Text
                main.Close()
            End Sub
        timer.Start()
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Assert.Equal("Chrome App Creator", title)
    End Sub

    <Fact>
    Public Sub NewAppAnsweredYesEmptiesEveryBox()
        Using form = FilledForm("True")
            Answer("Yes")
            form.NewAppToolStripMenuItem.PerformClick()
            For Each box In {form.TextBox1, form.TextBox2, form.TextBox3, form.TextBox4, form.TextBox5, form.TextBox6}
                Assert.Equal("", box.Text)
            Next
            Assert.Equal("", form.ComboBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NewAppAnsweredNoKeepsTheBoxes()
        Using form = FilledForm("True")
            Answer("No")
            form.NewAppToolStripMenuItem.PerformClick()
            Assert.Equal("Notes", form.TextBox1.Text)
            Assert.Equal("<p>Hello</p>", form.TextBox6.Text)
            Assert.Equal("True", form.ComboBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExportAppWritesManifestMaximizedScriptAndHtml()
        Export("True")
        Dim manifest = File.ReadAllText("Exports/Notes/manifest.json")
        Assert.Contains("""name"": ""Notes"",", manifest)
        Assert.Contains("""description"": ""Keeps notes"",", manifest)
        Assert.Contains("""version"": ""1.2"",", manifest)
        Assert.Contains("win.maximize();", File.ReadAllText("Exports/Notes/background.js"))
        Assert.Equal("<p>Hello</p>" & Environment.NewLine, File.ReadAllText("Exports/Notes/index.html"))
    End Sub

    <Fact>
    Public Sub ExportAppNotMaximizedUsesTheTypedSize()
        Export("False")
        Dim background = File.ReadAllText("Exports/Notes/background.js")
        ' With "False" in ComboBox1, the window size comes from TextBox4 and TextBox5.
        Assert.Contains("'width': 640,", background)
        Assert.Contains("'height': 480,", background)
        Assert.DoesNotContain("maximize", background)
    End Sub

    <Fact>
    Public Sub ExportAppAgainReplacesTheFiles()
        Export("True")
        ' This second export reuses the directory that Export just set, so the asserts show the
        ' files were overwritten.
        Using form = FilledForm("False")
            form.TextBox2.Text = "Edited"
            form.ExportAppToolStripMenuItem.PerformClick()
        End Using
        Assert.DoesNotContain("Keeps notes", File.ReadAllText("Exports/Notes/manifest.json"))
        Assert.DoesNotContain("maximize", File.ReadAllText("Exports/Notes/background.js"))
        Assert.Equal("<p>Hello</p>" & Environment.NewLine, File.ReadAllText("Exports/Notes/index.html"))
    End Sub

    <Fact>
    Public Sub ExitSoftwareClosesTheMainWindow()
        Dim form As New Form1()
        form.Show()
        form.ExitSoftwareToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub HtmlCodingToolOpensForm2()
        Using form As New Form1()
            form.HTMLCodingToolToolStripMenuItem.PerformClick()
            ' Single fails if there are no Form2 windows or more than one; closing this one keeps
            ' later tests from finding it.
            Dim tool = Application.OpenForms.OfType(Of Form2)().Single()
            Assert.True(tool.Visible)
            Assert.Equal("HTML Coding Tool", tool.Text)
            tool.Close()
        End Using
    End Sub
End Class
