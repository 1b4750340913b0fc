' On load, reads license fields from a text file and shows several of them on labels. It then
' passes them, with a fixed string, to a native routine that writes a verdict into a
' StringBuilder, and acts on that verdict. Every failure path shows a message box and then ends
' the process. Button1 swaps to Form1, and Button2 ends the program.
Imports System.Text
Public Class Form2
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Show()
        Me.Hide()

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End

    End Sub
    Public Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Lic stuff
        Dim nam, dat, sil, com, eng1, eng2, copy As String
        Dim spc As String
        'Read the license file.
        Try
            ' File number 1 is shared by the LineInput calls and FileClose below. If opening
            ' fails, case1 ends the process, so no read runs on an unopened file.
            FileOpen(1, "dalrodor.dat", OpenMode.Input)
        Catch
            Call case1()
        End Try
        ' Starts as "Fail", so if the native call leaves it unchanged, no Case below matches.
        Dim result As New StringBuilder("Fail")
        sil = "98033"
        Try
            ' The first line is read twice, so the second read overwrites it; nam is not used
            ' afterwards.
            nam = LineInput(1)
            nam = LineInput(1)
            dat = LineInput(1)
            eng1 = LineInput(1)
            eng2 = LineInput(1)
            com = LineInput(1)
            spc = LineInput(1)
            copy = LineInput(1)
        Catch
            Call case1()
        End Try
        Label1.Text = dat
        Label3.Text = eng1
        Label4.Text = eng2
        Label5.Text = com
        Label6.Text = spc
        Try
            ' If the call throws, for example because the DLL cannot be loaded, case6 ends the
            ' process.
            license(dat, eng1, eng2, com, spc, copy, sil, result)
        Catch
            Call case6()
        End Try
        Me.TextBox1.Text = result.ToString()
        FileClose(1)
        ' Only these four strings trigger an action. Any other text, including "Fail", leaves the
        ' form open showing it.
        Select Case Me.TextBox1.Text
            Case Is = "Case2"
                Call case2()
            Case Is = "Case3"
                Call case3()
            Case Is = "Case4"
                Call case4()
            Case Is = "Case5"
                Call case5()
        End Select
    End Sub
    Public Sub case1()
        MessageBox.Show("License file dalrodor.dat not found or invalid." + vbCrLf + "It is to be placed in the same folder with TorviTra.exe.", "File not found.", MessageBoxButtons.OK)
        End
    End Sub
    Public Sub case2()
        MessageBox.Show("License file does not check." + vbCrLf + "Has license file been edited?.", "Bad license file.", MessageBoxButtons.OK)
        End
    End Sub
    ''' <summary>
    ''' Hides both forms without ending, so the process keeps running with no visible window.
    ''' </summary>
    Public Sub case3()
        Me.Hide()
        Form1.Hide()

    End Sub
    Public Sub case4()
        Me.Show()
        Form1.Show()
        End
    End Sub
    Public Sub case5()

        MessageBox.Show("Program has failed all tests." + vbCrLf + "Please call CydeTro Design, Inc. immediately.", "Copyright violation.", MessageBoxButtons.OK)
        End
    End Sub
    Public Sub case6()
        MessageBox.Show("UCADlic.DLL not processed properly." + vbCrLf + "It is to be placed in the same folder with GarvaTia.exe.", "File not found.", MessageBoxButtons.OK)
        End
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click

    End Sub

    ''' <summary>
    ''' Strings are marshalled as ANSI by reference, and result is filled in place by the native
    ''' side.
    ''' </summary>
    Private Declare Ansi Sub license Lib "UCADlic.dll" (ByRef dat As String, ByRef eng1 As String, ByRef eng2 As String, ByRef com As String, ByRef spc As String, ByRef copy As String, ByRef sil As String, ByVal result As StringBuilder)
End Class
