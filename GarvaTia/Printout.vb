''' <summary>
''' A form that prints an image of itself and, when loaded, shows two label texts copied from Form2.
''' </summary>
Public Class Printout
    Dim Plots As New List(Of Bitmap)
    Dim PlotVisible As New List(Of Boolean)
    Dim Rnd As New Random
    Dim GraphImage As New Bitmap(564, 508)
    Dim graphnumber As Integer

    Public Sub printform()
        Try
            ' The window is restored to normal before printing so the form is not captured
            ' minimized; afterwards it is minimized again unless Form1's CheckBox1 is checked.
            Me.WindowState = FormWindowState.Normal
            PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.Scrollable)
            If Not Form1.CheckBox1.Checked Then
                Me.WindowState = FormWindowState.Minimized
            End If
        Catch
            ' Any exception raised while printing leads to this message, not only a missing
            ' default printer.
            MessageBox.Show("Problem printing." & vbCrLf & "Does a default printer exist?", "Printer error.", MessageBoxButtons.OK)
        End Try

    End Sub

    Private Sub Case3DescriptionLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Case3DescriptionLabel.Click

    End Sub

    Private Sub Printout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label24.Text = Form2.Label1.Text
        Label26.Text = Form2.Label3.Text
    End Sub
End Class
