''' <summary>
''' Solves one formula, Th = 205.3 × Cu² × wi^-1.15 / ext, for whichever of its four quantities the
''' user asks for. Each solver reads the other three values from text boxes and writes its answer
''' back as text. Each solver that reads a thickness first brings it to mils, and each that reads a
''' width in mm turns it into mils, so the formula itself always works in mils. The unit radio
''' buttons rescale the number already in TextBox1 or TextBox2, using jj and kk to remember which
''' unit that number is in. A separate handler turns the external value and a relative depth into an
''' internal value in TextBox6.
''' </summary>
Public Class Form1
    Private Plots As New List(Of Bitmap)
    Private PlotVisible As New List(Of Boolean)
    Dim Rnd As New Random()

    Dim GraphImage As Bitmap = New Bitmap(564, 508)

    Dim graphnumber As Integer
   Dim count As Integer = 0
    ''' <summary>
    ''' Working values shared by all the handlers; during a calculation Th and wi are held in mils.
    ''' </summary>
    Dim Th, wi, Cu, Depth, ext, internal As Decimal
    ''' <summary>
    ''' j and k hold the unit just picked, jj and kk the unit the current TextBox1 and TextBox2
    ''' numbers are in: 1 oz, 2 mil, 3 µm for thickness; 1 mils, 2 mm for width.
    ''' </summary>
    Dim j, jj, k, kk, i As Integer
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub ButtonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Label24.Text = Form2.Label1.Text
        Label26.Text = Form2.Label3.Text
        RadioButton5.Text = Chr(&HB5) + "m"
        ' Starting from oz and mils means the first unit change converts from those units.
        jj = 1
        kk = 1

    End Sub

    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click

    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub ButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnd.Click
        End

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' CheckedChanged also fires for the button being unchecked; only the newly checked one
        ' converts, so the value is rescaled once per unit change.
        If (RadioButton2.Checked = False) Then Exit Sub
        j = 2
        ' Reselecting the current unit leaves the number untouched.
        If (j = jj) Then Exit Sub
        If (jj = 1) Then
            ' Oz to mil uses 1.3 mil per oz, so 2 oz becomes 2.6.
            TextBox1.Text = Val(TextBox1.Text) * 1.3
        End If
        If (jj = 3) Then
            TextBox1.Text = Val(TextBox1.Text) * 0.03937
            'changed from micrometers. Convert to mils.
        End If
        ' Recording the new unit here makes the next switch convert from mils.
        jj = 2
        Label7.Text = "Mil"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MessageBox.Show("Ratio of trace depth to total thickness. 0.5 means midpoint of board.", _
                       "Internal trace depth", MessageBoxButtons.OK)
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If (RadioButton5.Checked = False) Then Exit Sub
        j = 3
        If (j = jj) Then Exit Sub
        ' From oz the value passes through mils: 1 oz gives 1.3 × 25.4 = 33.02.
        If (jj = 1) Then
            TextBox1.Text = Val(TextBox1.Text) * 1.3 * 25.4
            'changed to micrometers from oz. internal copper.
        End If
        If (jj = 2) Then
            TextBox1.Text = Val(TextBox1.Text) * 25.4
            'convert from mils to um
        End If
        jj = 3
        Label7.Text = Chr(&HB5) + "m"
    End Sub

    Private Sub RadioButton3_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If (RadioButton3.Checked = False) Then Exit Sub
        k = 1

        If (k = kk) Then Exit Sub
        If (kk = 2) Then
            ' Mm to mils: 0.5 mm becomes 19.685.
            TextBox2.Text = Val(TextBox2.Text) * 39.37

        End If
        kk = 1
        Label8.Text = "Mils"
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If (RadioButton4.Checked = False) Then Exit Sub
        k = 2

        If (k = kk) Then Exit Sub
        If (kk = 1) Then
            ' Mils to mm: 10 mils becomes 0.254.
            TextBox2.Text = Val(TextBox2.Text) * 0.0254

        End If
        kk = 2
        Label8.Text = "mm"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Val returns 0 for text that does not start with a number, so blank or non-numeric fields
        ' fail these range checks and jump to the shared message.
        If (Val(TextBox2.Text) < 0.0001) Or (Val(TextBox2.Text) > 10000) Then GoTo outofrange
        If (RadioButton3.Checked = True) Then wi = Val(TextBox2.Text)
        ' A width in mm is turned into mils with 39.4 before the formula.
        If (RadioButton4.Checked = True) Then wi = Val(TextBox2.Text) * 39.4
        If (Val(TextBox3.Text) < 0.000001) Or (Val(TextBox3.Text) > 10000) Then GoTo outofrange
        Cu = Val(TextBox3.Text)
        If (Val(TextBox5.Text) < 0.000001) Or (Val(TextBox5.Text) > 10000) Then GoTo outofrange
        ext = Val(TextBox5.Text)

        ' Example: Cu 1, wi 10 mils and ext 10 give 205.3 × 1 × 0.0708 / 10 ≈ 1.45 mils, shown as
        ' 1.5; in oz (÷1.3) it shows 1.1, and in µm (×25.4) 36.9.
        Th = 205.3 * Cu ^ 2 * wi ^ (-1.15) / ext
        If (RadioButton1.Checked = True) Then Th = Th / 1.3
        If (RadioButton2.Checked = True) Then Th = (Th)
        If (RadioButton5.Checked = True) Then Th = Th * 25.4
        ' The ###.# pattern keeps one decimal and drops a leading zero, so 0.46 shows as .5.
        TextBox1.Text = Format(Th, "###.#")
        Exit Sub
outofrange:

        MessageBox.Show("Some data seems to be out of range", _
                       "Check data ranges", MessageBoxButtons.OK)

    End Sub


    Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The thickness is brought to mils from whichever unit is selected, the inverse of the
        ' scaling Button2 applies to its result.
        If (Val(TextBox1.Text) < 0.0001) Or (Val(TextBox1.Text) > 10000) Then GoTo outofrange

        If (RadioButton1.Checked = True) Then Th = Val(TextBox1.Text) * 1.3
        If (RadioButton2.Checked = True) Then Th = Val(TextBox1.Text)
        If (RadioButton5.Checked = True) Then Th = Val(TextBox1.Text) / 25.4

        If (Val(TextBox2.Text) < 0.0001) Or (Val(TextBox2.Text) > 10000) Then GoTo outofrange
        If (RadioButton3.Checked = True) Then wi = Val(TextBox2.Text)
        If (RadioButton4.Checked = True) Then wi = Val(TextBox2.Text) * 39.4

        If (Val(TextBox3.Text) < 0.000001) Or (Val(TextBox3.Text) > 10000) Then GoTo outofrange
        Cu = Val(TextBox3.Text)
        ' Rearranged form of the same formula: Cu 1, wi 10 mils and Th 1.45 mils return about 10.
        ext = 205.3 * Cu ^ 2 * wi ^ (-1.15) * Th ^ (-1)
        TextBox5.Text = Format(ext, "###.#")
        Exit Sub
outofrange:

        MessageBox.Show("Some data seems to be out of range", _
                       "Check data ranges", MessageBoxButtons.OK)


    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If (Val(TextBox1.Text) < 0.0001) Or (Val(TextBox1.Text) > 10000) Then GoTo outofrange

        If (RadioButton1.Checked = True) Then Th = Val(TextBox1.Text) * 1.3
        If (RadioButton2.Checked = True) Then Th = Val(TextBox1.Text)
        If (RadioButton5.Checked = True) Then Th = Val(TextBox1.Text) / 25.4
        If (Val(TextBox2.Text) < 0.0001) Or (Val(TextBox2.Text) > 10000) Then GoTo outofrange
        If (RadioButton3.Checked = True) Then wi = Val(TextBox2.Text)
        If (RadioButton4.Checked = True) Then wi = Val(TextBox2.Text) * 39.4

        If (Val(TextBox5.Text) < 0.000001) Or (Val(TextBox5.Text) > 10000) Then GoTo outofrange
        ext = Val(TextBox5.Text)

        ' Solving for Cu takes a square root: ext 10, wi 10 mils and Th 1.45 mils give √(10 × 1.45
        ' / 14.53) ≈ 1.0.
        Cu = (ext / (205.3 * (wi ^ (-1.15)) * Th ^ (-1))) ^ (0.5)
        TextBox3.Text = Format(Cu, "###.#")
        Exit Sub
outofrange:

        MessageBox.Show("Some data seems to be out of range", _
                       "Check data ranges", MessageBoxButtons.OK)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If (Val(TextBox1.Text) < 0.0001) Or (Val(TextBox1.Text) > 10000) Then GoTo outofrange

        If (RadioButton1.Checked = True) Then Th = Val(TextBox1.Text) * 1.3
        If (RadioButton2.Checked = True) Then Th = Val(TextBox1.Text)
        If (RadioButton5.Checked = True) Then Th = Val(TextBox1.Text) / 25.4
        If (Val(TextBox3.Text) < 0.000001) Or (Val(TextBox3.Text) > 10000) Then GoTo outofrange
        Cu = Val(TextBox3.Text)
        If (Val(TextBox5.Text) < 0.000001) Or (Val(TextBox5.Text) > 10000) Then GoTo outofrange
        ext = Val(TextBox5.Text)

        ' -0.8696 is -1/1.15, which undoes the width exponent: ext 10, Cu 1 and Th 1.45 mils give
        ' (10 / 141.6)^-0.8696 ≈ 10 mils.
        wi = (ext / (205.3 * (Cu ^ 2) * (Th ^ (-1)))) ^ (-0.8696)
        ' The result comes out in mils and is converted only when mm is selected.
        If (RadioButton4.Checked = True) Then wi = wi * 0.0254
        TextBox2.Text = Format(wi, "###.#")
        ' Widths in mm are mostly under 1, so they keep three decimals.
        If (RadioButton4.Checked = True) Then TextBox2.Text = Format(wi, "###.###")
        Exit Sub
outofrange:

        MessageBox.Show("Some data seems to be out of range", _
                       "Check data ranges", MessageBoxButtons.OK)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' This check allows ext only up to 1000, while the solvers accept up to 10000.
        If (Val(TextBox5.Text) < 0.0001) Or (Val(TextBox5.Text) > 1000) Then GoTo outofrange
        ext = Val(TextBox5.Text)
        If (Val(TextBox4.Text) < 0) Then GoTo outofrangedepth
        If (Val(TextBox4.Text) > 0.5) Then GoTo outofrangedepth
        Depth = Val(TextBox4.Text)
        ' Three quadratic pieces, split at ext 3.625 and 21.265, give the value at full depth; ext
        ' 10 falls in the middle piece: (0.859 - 0.021) × 10 = 8.38.
        If (ext < 3.625) Then
            internal = ((1 - 0.041 * ext) * ext)
        End If
        If (ext >= 3.625) Then
            If (ext < 21.265) Then
                internal = ((0.859 - 0.0021 * ext) * ext)
            Else
                internal = ((0.821 - 0.00031 * ext) * ext)
            End If
        End If
        ' Blends between ext at depth 0 and roughly the piecewise value at depth 0.5, where 1.426
        ' × √0.5 ≈ 1.008: ext 10 at depth 0.5 gives 10 - 1.008 × 1.62 ≈ 8.37, shown as 8.4, while
        ' depth 0 returns 10.
        internal = ext - 1.426 * (Depth) ^ 0.5 * (ext - internal)
        TextBox6.Text = Format(internal, "###.#")
        Exit Sub
outofrange:
        MessageBox.Show("External Temp seems to be out of range", _
                      "Check ext temp", MessageBoxButtons.OK)
        ' Exit Sub stops the ext message from falling through into the depth message.
        Exit Sub

outofrangedepth:
        MessageBox.Show("Relative depth must between 0.0 and 0.5", _
                      "Check relative depth", MessageBoxButtons.OK)
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If (RadioButton1.Checked = False) Then Exit Sub
        j = 1
        If (j = jj) Then Exit Sub
        If (jj = 2) Then
            ' Mil to oz divides by 1.3, so 2.6 mil becomes 2.
            TextBox1.Text = Val(TextBox1.Text) / 1.3
        End If
        If (jj = 3) Then
            TextBox1.Text = Val(TextBox1.Text) * 0.03937 / 1.3
            'changed from micrometers. First convert to mil, then convert to oz internal copper
        End If
        jj = 1
        Label7.Text = "Oz"
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Printout.Show()
        Printout.printform()
    End Sub


End Class
