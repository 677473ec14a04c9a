' Tests of each job of the program, run through Form1 as the program builds it, on the display
' that xvfb-run gives them.
Public Class Form1Tests

    Private Const Found As String = "Το αντίστοιχο νούμερο βελόνας είναι:"

    ' Types the text into the box and presses the button, as the user does.
    Private Shared Sub Press(form As Form1, button As Button, text As String)
        form.TextBox1.Text = text
        button.PerformClick()
    End Sub

    Private Shared Function ShownForm() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub MillimetresToUs()
        Using form = ShownForm()
            For Each size In {"3.5", "3,50"}
                Press(form, form.Button2, size)
                Assert.Equal("4 US", form.Label1.Text)
                Assert.Equal(Found, form.Label2.Text)
                Assert.Equal("mm", form.Label3.Text)
            Next
            Press(form, form.Button2, "1,25")
            Assert.Equal("4/0 US", form.Label1.Text)
            For Each size In {"7", ""}
                Press(form, form.Button2, "2")
                Press(form, form.Button2, size)
                Assert.Equal("Δεν υπάρχει αντίστοιχο νούμερο σε US", form.Label2.Text)
                Assert.Equal("", form.Label1.Text)
                Assert.Equal("mm", form.Label3.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub UsToMillimetres()
        Using form = ShownForm()
            Press(form, form.Button1, "4")
            Assert.Equal("3,5 mm", form.Label1.Text)
            Assert.Equal(Found, form.Label2.Text)
            Assert.Equal("US", form.Label3.Text)
            Dim sizes As New List(Of String)
            For Each number In {"000", "00", "0"}
                Press(form, form.Button1, number)
                sizes.Add(form.Label1.Text)
            Next
            Assert.Equal({"1,5 mm", "1,75 mm", "2,0 mm"}, sizes)
            Press(form, form.Button1, "12")
            Assert.Equal("Δεν υπάρχει αντίστοιχη βελόνα σε mm", form.Label2.Text)
            Assert.Equal("", form.Label1.Text)
            Assert.Equal("US", form.Label3.Text)
        End Using
    End Sub

    ' Every size in the tables is a multiple of a quarter millimetre up to 25 mm: each one that
    ' "Σε US" knows must come back from "Σε mm" as the same number of millimetres.
    <Fact>
    Public Sub TablesAreInverses()
        Dim invariant = Globalization.CultureInfo.InvariantCulture
        Dim checkedSizes = 0
        Using form = ShownForm()
            For quarters = 1 To 100
                Dim size = quarters / 4
                Press(form, form.Button2, size.ToString(invariant))
                If form.Label1.Text = "" Then Continue For
                Press(form, form.Button1, form.Label1.Text.Replace(" US", ""))
                Dim back = Double.Parse(form.Label1.Text.Replace(" mm", "").Replace(",", "."), invariant)
                Assert.True(size = back, size & " mm gives back " & form.Label1.Text)
                checkedSizes += 1
            Next
        End Using
        Assert.True(checkedSizes > 20)
    End Sub

    ' The link hands its address to Process.Start. Mono looks first for a program named by the
    ' address along PATH, so a stand-in there, at http:/dorlevik.gr, shows that the address was handed on.
    <Fact>
    Public Sub LinkOpensTheWebsite()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim marker = Path.Combine(folder, "opened")
        Dim standIn = Path.Combine(folder, "http:", "dorlevik.gr")
        Directory.CreateDirectory(Path.GetDirectoryName(standIn))
        File.WriteAllText(standIn, "#!/bin/sh" & vbLf & "touch '" & marker & "'" & vbLf)
        Run("chmod", "+x """ & standIn & """")
        Dim oldPath = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & ":" & oldPath)
        Try
            Using form = ShownForm()
                Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                onLinkClicked.Invoke(form.LinkLabel1, {New LinkLabelLinkClickedEventArgs(form.LinkLabel1.Links(0))})
            End Using
            Dim waited = Stopwatch.StartNew()
            Do Until File.Exists(marker) OrElse waited.Elapsed.TotalSeconds > 10
                Threading.Thread.Sleep(100)
            Loop
            Assert.True(File.Exists(marker), "the address reached no program")
        Finally
            Environment.SetEnvironmentVariable("PATH", oldPath)
            Directory.Delete(folder, True)
        End Try
    End Sub

    ' "Έξοδος" ends the whole process, so the built program is started as its users start it and
    ' the button is clicked from outside.
    <Fact>
    Public Sub ExitEndsTheProgram()
        ' The forms of the other tests may still stand in the window tree: only a new window is the program's.
        Dim button = "(0x[0-9a-f]+) ""Έξοδος"": \(\)\s+(\d+)x(\d+)\S*\s+\+(-?\d+)\+(-?\d+)"
        Dim before = Run("xwininfo", "-root -tree")
        Dim program = Process.Start("mono", """" & New Uri(GetType(Form1).Assembly.CodeBase).LocalPath & """")
        Try
            Dim waited = Stopwatch.StartNew()
            Do
                For Each place As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(Run("xwininfo", "-root -tree"), button)
                    If before.Contains(place.Groups(1).Value & " ") Then Continue For
                    Dim x = CInt(place.Groups(4).Value) + CInt(place.Groups(2).Value) \ 2
                    Dim y = CInt(place.Groups(5).Value) + CInt(place.Groups(3).Value) \ 2
                    Run("xdotool", "mousemove " & x & " " & y & " click 1")
                Next
            Loop Until program.WaitForExit(1000) OrElse waited.Elapsed.TotalSeconds > 30
            Assert.True(program.HasExited, "the program is still running")
            Assert.Equal(0, program.ExitCode)
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    Private Shared Function Run(command As String, arguments As String) As String
        Dim info As New ProcessStartInfo(command, arguments) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        Using started = Process.Start(info)
            Dim output = started.StandardOutput.ReadToEnd()
            started.WaitForExit()
            Return output
        End Using
    End Function

End Class
