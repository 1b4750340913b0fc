Imports System.Drawing.Printing
Imports System.IO

Public Class PrintoutTests
    ' The CUPS PDF printer that .ci/run makes the default one writes each page it gets here.
    Private Shared ReadOnly Pages As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    Private Shared Function PageCount() As Integer
        Return If(Directory.Exists(Pages), Directory.GetFiles(Pages, "*.pdf").Length, 0)
    End Function

    ' The window manager sets the window's state, and tells so in an event.
    Private Shared Function Settled(ByVal form As Form, ByVal state As FormWindowState) As FormWindowState
        Dim waited = Stopwatch.StartNew()
        While form.WindowState <> state AndAlso waited.Elapsed.TotalSeconds < 10
            Application.DoEvents()
        End While
        Return form.WindowState
    End Function

    <Fact>
    Public Sub PrintButtonPrintsThePrintoutAndKeepsItOpenOnlyWhenChecked()
        Ui.Run(
            Sub()
                ' Shown minimized, Printout may be minimized without Mono knowing it, so it is shown here as
                ' it stands while kept open, and given a second for the window manager to take it.
                My.Forms.Printout.WindowState = FormWindowState.Normal
                My.Forms.Printout.Show()
                Dim shown = Stopwatch.StartNew()
                While shown.ElapsedMilliseconds < 1000
                    Application.DoEvents()
                End While
                Dim before = PageCount()
                My.Forms.Form1.Show()
                My.Forms.Form1.Button7.PerformClick()
                Assert.Equal(FormWindowState.Minimized, Settled(My.Forms.Printout, FormWindowState.Minimized))
                Dim waited = Stopwatch.StartNew()
                While PageCount() = before AndAlso waited.Elapsed.TotalSeconds < 60
                    Threading.Thread.Sleep(200)
                End While
                Assert.Equal(before + 1, PageCount())
                My.Forms.Form1.CheckBox1.Checked = True
                My.Forms.Form1.Button7.PerformClick()
                Assert.Equal(FormWindowState.Normal, Settled(My.Forms.Printout, FormWindowState.Normal))
            End Sub)
    End Sub

    <Fact>
    Public Sub PrinterErrorIsReportedAndTheProgramGoesOn()
        Ui.Run(
            Sub()
                Dim settings As New PrinterSettings
                Try
                    settings.PrinterName = "NoSuchPrinter"
                Catch ex As NullReferenceException
                    ' Mono keeps the name, then fails to load the settings of a printer it can't find.
                End Try
                My.Forms.Printout.PrintForm1.PrinterSettings = settings
                My.Forms.Form1.Show()
                Assert.Equal("Printer error.", Ui.Caption(AddressOf My.Forms.Form1.Button7.PerformClick))
                Assert.True(My.Forms.Form1.Visible)
            End Sub)
    End Sub
End Class
