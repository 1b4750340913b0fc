''' <summary>
''' Drives Form1, the trace calculator, through its compute buttons and unit radio buttons, then
''' checks the text those leave in the boxes and labels. Each test fills the boxes through
''' Calculator, clicks one button with PerformClick and reads the answer back as text, so expected
''' strings carry the form's own formatting, such as ".254" with no leading zero. Error paths are
''' checked by the caption of the message box a click raises, read through Ui.Caption. Form tests
''' run inside Ui.Run so My.Forms starts fresh each time.
''' </summary>
Public Class CalculatorTests
    ' Shows the calculator with the given boxes: thickness, width, current, external rise.
    Private Function Calculator(ByVal thickness As String, ByVal width As String, ByVal current As String, ByVal external As String) As Form1
        ' My.Forms gives the default instance of the running thread, which Ui.Run makes new for
        ' each test.
        Dim form = My.Forms.Form1
        form.Show()
        form.TextBox1.Text = thickness
        form.TextBox2.Text = width
        form.TextBox3.Text = current
        form.TextBox5.Text = external
        Return form
    End Function

    <Fact>
    Public Sub ThicknessFromWidthCurrentAndRise()
        Ui.Run(
            Sub()
                Dim form = Calculator("", "10", "1", "11.2")
                form.Button2.PerformClick()
                Assert.Equal("1", form.TextBox1.Text)
                ' Switching the width unit to RadioButton4 converts the width box as well, so the
                ' same thickness of 1 must come back.
                form.RadioButton4.Checked = True
                form.Button2.PerformClick()
                Assert.Equal("1", form.TextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub WidthFromThicknessCurrentAndRise()
        Ui.Run(
            Sub()
                Dim form = Calculator("1", "", "1", "11.2")
                form.Button3.PerformClick()
                Assert.Equal("10", form.TextBox2.Text)
                ' With width in the RadioButton4 unit the same answer reads .254, which is 10 ×
                ' 0.0254.
                form.RadioButton4.Checked = True
                form.Button3.PerformClick()
                Assert.Equal(".254", form.TextBox2.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CurrentFromThicknessWidthAndRise()
        Ui.Run(
            Sub()
                Dim form = Calculator("1.3", "10", "", "11.2")
                form.RadioButton2.Checked = True
                ' Checking RadioButton2 converts the thickness already in the box, so 1.3 is typed
                ' again to hold 1.3 in the new unit.
                form.TextBox1.Text = "1.3"
                form.Button4.PerformClick()
                Assert.Equal("1", form.TextBox3.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExternalRiseFromThicknessWidthAndCurrent()
        Ui.Run(
            Sub()
                Dim form = Calculator("33", "10", "1", "")
                form.RadioButton5.Checked = True
                ' Same reason as above: the unit switch converted the box, so 33 is set again in
                ' the RadioButton5 unit.
                form.TextBox1.Text = "33"
                form.Button5.PerformClick()
                Assert.Equal("11.2", form.TextBox5.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub InternalRiseFromExternalRiseAndDepth()
        Ui.Run(
            Sub()
                ' Only external rise is given; the relative depth in TextBox4 keeps the form's
                ' starting value.
                Dim form = Calculator("", "", "", "10")
                form.Button6.PerformClick()
                Assert.Equal("8.4", form.TextBox6.Text)
                ' The curve's other two pieces.
                form.TextBox5.Text = "2"
                form.Button6.PerformClick()
                Assert.Equal("1.8", form.TextBox6.Text)
                form.TextBox5.Text = "40"
                form.Button6.PerformClick()
                Assert.Equal("32.3", form.TextBox6.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CopperUnitSwitchConvertsThereAndBack()
        Ui.Run(
            Sub()
                Dim form = Calculator("1", "", "", "")
                form.RadioButton2.Checked = True
                ' 1 Oz reads 1.3 under RadioButton2 and 33.02 under RadioButton5, which is 1.3 ×
                ' 25.4; the round trips back are compared to three places only.
                Assert.Equal(1.3, Val(form.TextBox1.Text), 6)
                form.RadioButton5.Checked = True
                Assert.Equal(33.02, Val(form.TextBox1.Text), 6)
                Assert.Equal(ChrW(&HB5) & "m", form.Label7.Text)
                form.RadioButton1.Checked = True
                Assert.Equal(1.0, Val(form.TextBox1.Text), 3)
                Assert.Equal("Oz", form.Label7.Text)
                ' Going to RadioButton2 straight from the µm unit must also give 1.3.
                form.RadioButton5.Checked = True
                form.RadioButton2.Checked = True
                Assert.Equal(1.3, Val(form.TextBox1.Text), 3)
                form.RadioButton1.Checked = True
                Assert.Equal(1.0, Val(form.TextBox1.Text), 3)
            End Sub)
    End Sub

    <Fact>
    Public Sub WidthUnitSwitchConvertsThereAndBack()
        Ui.Run(
            Sub()
                Dim form = Calculator("", "10", "", "")
                form.RadioButton4.Checked = True
                Assert.Equal(0.254, Val(form.TextBox2.Text), 6)
                Assert.Equal("mm", form.Label8.Text)
                form.RadioButton3.Checked = True
                Assert.Equal(10.0, Val(form.TextBox2.Text), 3)
                Assert.Equal("Mils", form.Label8.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RangeChecksAndDepthHelp()
        Ui.Run(
            Sub()
                Dim form = Calculator("1", "10", "1", "11.2")
                form.TextBox3.Text = ""
                ' With current empty, the thickness, width and external rise buttons each refuse;
                ' Button4 is tried only once thickness is emptied too, since it computes the
                ' current.
                For Each calc In {form.Button2, form.Button3, form.Button5}
                    Assert.Equal("Check data ranges", Ui.Caption(AddressOf calc.PerformClick))
                Next
                form.TextBox1.Text = ""
                Assert.Equal("Check data ranges", Ui.Caption(AddressOf form.Button4.PerformClick))
                ' Depths 0.7 and -0.1 both fall outside what Button6 accepts.
                form.TextBox4.Text = "0.7"
                Assert.Equal("Check relative depth", Ui.Caption(AddressOf form.Button6.PerformClick))
                form.TextBox4.Text = "-0.1"
                Assert.Equal("Check relative depth", Ui.Caption(AddressOf form.Button6.PerformClick))
                form.TextBox5.Text = ""
                Assert.Equal("Check ext temp", Ui.Caption(AddressOf form.Button6.PerformClick))
                Assert.Equal("Internal trace depth", Ui.Caption(AddressOf form.Button1.PerformClick))
                ' None of the refused Button6 clicks, nor the help from Button1, wrote a result.
                Assert.Equal("", form.TextBox6.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub LicenseeShownOnCalculatorAndPrintout()
        Ui.Run(
            Sub()
                ' Labels are set on Form2 before the other forms are shown, and both are expected
                ' to copy them when shown.
                My.Forms.Form2.Label1.Text = "Ann Lee"
                My.Forms.Form2.Label3.Text = "Acme"
                My.Forms.Form1.Show()
                My.Forms.Printout.Show()
                Assert.Equal("Ann Lee", My.Forms.Form1.Label24.Text)
                Assert.Equal("Acme", My.Forms.Form1.Label26.Text)
                Assert.Equal("Ann Lee", My.Forms.Printout.Label24.Text)
                Assert.Equal("Acme", My.Forms.Printout.Label26.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SettingsSavedOnExit()
        Dim saved = False
        AddHandler My.Settings.SettingsSaving, Sub() saved = True
        ' OnShutdown is protected, so it is reached through reflection on My.Application; no form
        ' is used, so Ui.Run is not needed.
        GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(My.Application, Nothing)
        Assert.True(saved)
    End Sub
End Class
