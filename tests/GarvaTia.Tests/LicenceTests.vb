Imports System.Diagnostics
Imports System.IO

Public Class LicenceTests
    ' Runs the test's child (Child.vb) in a new folder, with the given licence file lines.
    Private Function RunChild(ByVal licence As String(), Optional ByVal argument As String = "") As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        If licence IsNot Nothing Then File.WriteAllLines(Path.Combine(folder, "dalrodor.dat"), licence)
        Dim start As New ProcessStartInfo("mono", """" & New Uri(GetType(Child).Assembly.CodeBase).LocalPath & """ " & argument) With {
            .WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardOutput = True}
        Using child = Process.Start(start)
            Dim output = child.StandardOutput.ReadToEnd()
            Assert.True(child.WaitForExit(60000))
            Return output
        End Using
    End Function

    <Fact>
    Public Sub NoLicenceFileEndsThroughCase1()
        Dim output = RunChild(Nothing)
        Assert.StartsWith("File not found.|License file dalrodor.dat not found or invalid.", output)
    End Sub

    <Fact>
    Public Sub ShortLicenceFileEndsThroughCase1()
        Assert.Contains("License file dalrodor.dat not found", RunChild({"1", "2", "3"}))
    End Sub

    <Fact>
    Public Sub FullLicenceFileFillsTheLabelsThenEndsThroughCase6()
        Dim output = RunChild({"a", "b", "Ann Lee", "Acme", "line5", "line6", "line7", "line8"})
        Assert.StartsWith("File not found.|UCADlic.DLL not processed properly.", output)
        Assert.EndsWith("|Ann Lee|Acme|line5|line6|line7", output.TrimEnd())
    End Sub

    <Fact>
    Public Sub EndButtonEndsTheProgram()
        Assert.Equal("", RunChild(Nothing, "end"))
    End Sub

    <Fact>
    Public Sub ContinueButtonOpensTheCalculator()
        Ui.Run(
            Sub()
                Ui.Click(My.Forms.Form2.Button1)
                Assert.True(My.Forms.Form1.Visible)
                Assert.False(My.Forms.Form2.Visible)
            End Sub)
    End Sub
End Class
