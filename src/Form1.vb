''' <summary>
''' Collects a Chrome packaged app's settings on a form and writes them out as a folder of files.
''' The export handler makes a folder under Exports named after TextBox1. It then writes three files
''' into it: manifest.json from TextBox1 to TextBox3, a background.js chosen by ComboBox1, and
''' index.html. JsonEscape is applied only to the three manifest strings, while window sizes and
''' page markup go in as typed. The new-app handler clears the same fields after a Yes answer, and
''' the other menu items close the form or show Form2.
''' </summary>
Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub NewAppToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewAppToolStripMenuItem.Click
        ' Any answer other than Yes leaves every field as it was.
        Dim result As DialogResult = MessageBox.Show("Are you sure you would like to create a new app?", "Are you sure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = Windows.Forms.DialogResult.Yes Then
            ' Clears the seven controls the export reads, so the next export starts from empty
            ' input.
            TextBox1.Text = ""
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox4.Text = ""
            TextBox5.Text = ""
            TextBox6.Text = ""
            ComboBox1.Text = ""
        Else
            Return
        End If
    End Sub

    Private Sub ExportAppToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportAppToolStripMenuItem.Click
        If Not System.IO.Directory.Exists("Exports/" & TextBox1.Text) Then
            System.IO.Directory.CreateDirectory("Exports/" & TextBox1.Text)
        Else

        End If
        Dim manifest As System.IO.StreamWriter
        ' The False argument overwrites, so exporting the same app name again replaces the existing
        ' files.
        manifest = My.Computer.FileSystem.OpenTextFileWriter("Exports/" & TextBox1.Text & "/manifest.json", False)
        ' The manifest is fixed JSON text apart from the three escaped strings, and it names
        ' background.js as its only background script.
        manifest.WriteLine("{")
        manifest.WriteLine("""name"": """ & JsonEscape(TextBox1.Text) & """,")
        manifest.WriteLine("""description"": """ & JsonEscape(TextBox2.Text) & """,")
        manifest.WriteLine("""version"": """ & JsonEscape(TextBox3.Text) & """,")
        manifest.WriteLine("""manifest_version"": 2,")
        manifest.WriteLine("""app"": {")
        manifest.WriteLine("""background"": {")
        manifest.WriteLine("""scripts"": [""background.js""]")
        manifest.WriteLine("}")
        manifest.WriteLine("}")
        manifest.WriteLine("}")
        manifest.Close()
        ' Only the exact text "True" picks the maximized-window script; any other value, including
        ' empty, uses the fixed-size script built from TextBox4 and TextBox5.
        If ComboBox1.Text = "True" Then
            Dim background As System.IO.StreamWriter
            background = My.Computer.FileSystem.OpenTextFileWriter("Exports/" & TextBox1.Text & "/background.js", False)
            background.WriteLine("chrome.app.runtime.onLaunched.addListener(function (launchdata) {")
            background.WriteLine("chrome.app.window.create(")
            background.WriteLine("'index.html',")
            background.WriteLine("{")
            background.WriteLine("'width': 400,")
            background.WriteLine("'height': 500")
            background.WriteLine("},")
            background.WriteLine("function(win) {")
            ' The launch data is handed to the new window's page before the window is maximized
            ' and shown.
            background.WriteLine("win.contentWindow.launchdata = launchdata;")
            background.WriteLine("win.maximize();")
            background.WriteLine("win.show();")
            background.WriteLine("});")
            background.WriteLine("});")
            background.Close()
        Else
            Dim background As System.IO.StreamWriter
            background = My.Computer.FileSystem.OpenTextFileWriter("Exports/" & TextBox1.Text & "/background.js", False)
            background.WriteLine("chrome.app.runtime.onLaunched.addListener(function() {")
            background.WriteLine("chrome.app.window.create('index.html', {")
            background.WriteLine("'outerBounds': {")
            ' Sizes are inserted as raw text, so entries 800 and 600 emit 'width': 800, and
            ' 'height': 600, exactly.
            background.WriteLine("'width': " & TextBox4.Text & ",")
            background.WriteLine("'height': " & TextBox5.Text & ",")
            background.WriteLine("}")
            background.WriteLine("});")
            background.WriteLine("});")
            background.Close()
        End If
        Dim index As System.IO.StreamWriter
        index = My.Computer.FileSystem.OpenTextFileWriter("Exports/" & TextBox1.Text & "/index.html", False)
        ' The page is the TextBox6 text as typed, followed by the newline WriteLine adds.
        index.WriteLine(TextBox6.Text)
        index.Close()
    End Sub

    ' Escapes backslashes and double quotes so the text can stand inside a JSON string.
    Private Shared Function JsonEscape(text As String) As String
        ' Backslashes are doubled first so the ones added before quotes are not doubled again; for
        ' example a"b becomes a\"b.
        Return text.Replace("\", "\\").Replace("""", "\""")
    End Function

    Private Sub ExitSoftwareToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitSoftwareToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub HTMLCodingToolToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HTMLCodingToolToolStripMenuItem.Click
        ' Show is modeless, so Form1 stays usable while Form2 is open.
        Form2.Show()
    End Sub
End Class
