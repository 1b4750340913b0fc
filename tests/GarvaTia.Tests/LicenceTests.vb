Imports System.Diagnostics
Imports System.IO

''' <summary>
''' Each licence test runs the program's entry point in its own mono process through Child and
''' checks the message box lines it prints.
''' </summary>
Public Class LicenceTests
    ' Runs the test's child (Child.vb) in a new folder, with the given licence file lines; gives
    ' the message boxes it showed.
    Private Function RunChild(ByVal licence As String(), Optional ByVal argument As String = "") As String()
        ' A new random folder is the child's working directory, so it sees only the licence file
        ' written here, or none for Nothing.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        If licence IsNot Nothing Then File.WriteAllLines(Path.Combine(folder, "dalrodor.dat"), licence)
        Dim start As New ProcessStartInfo("mono", """" & New Uri(GetType(Child).Assembly.CodeBase).LocalPath & """ " & argument) With {
            .WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardOutput = True}
        Using child = Process.Start(start)
            Dim ended = child.WaitForExit(60000)
            ' A child still running after 60 seconds is killed before the assertion fails, so it
            ' is not left behind.
            If Not ended Then child.Kill()
            Assert.True(ended)
            Return child.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    <Fact>
    Public Sub NoLicenceFileEndsThroughCase1()
        Assert.StartsWith("File not found.|License file dalrodor.dat not found or invalid.", Assert.Single(RunChild(Nothing)))
    End Sub

    <Fact>
    Public Sub ShortLicenceFileEndsThroughCase1()
        Assert.StartsWith("File not found.|License file dalrodor.dat not found", Assert.Single(RunChild({"1", "2", "3"})))
    End Sub

    <Fact>
    Public Sub FullLicenceFileFillsTheLabelsThenEndsThroughCase6()
        ' The third and fourth licence lines fill Label1 and Label3, the fifth to seventh fill
        ' Label4 to Label6.
        Assert.Equal("File not found.|UCADlic.DLL not processed properly. It is to be placed in the same folder with GarvaTia.exe.|Ann Lee|Acme|line5|line6|line7",
                     Assert.Single(RunChild({"a", "b", "Ann Lee", "Acme", "line5", "line6", "line7", "line8"})))
    End Sub

    <Fact>
    Public Sub EndButtonEndsTheProgram()
        Assert.Empty(RunChild(Nothing, "end"))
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
