<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Printout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Printout))
        Me.graphBox = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Case1GroupBox = New System.Windows.Forms.GroupBox()
        Me.Case1DescriptionLabel = New System.Windows.Forms.Label()
        Me.Case1OutputLabel = New System.Windows.Forms.Label()
        Me.Case1InputLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Case2GroupBox = New System.Windows.Forms.GroupBox()
        Me.Case2DescriptionLabel = New System.Windows.Forms.Label()
        Me.Case2OutputLabel = New System.Windows.Forms.Label()
        Me.Case2InputLabel = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Case3GroupBox = New System.Windows.Forms.GroupBox()
        Me.Case3DescriptionLabel = New System.Windows.Forms.Label()
        Me.Case3OutputLabel = New System.Windows.Forms.Label()
        Me.Case3InputLabel = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DateTimeLabel = New System.Windows.Forms.Label()
        Me.Case4GroupBox = New System.Windows.Forms.GroupBox()
        Me.Case4DescriptionLabel = New System.Windows.Forms.Label()
        Me.Case4OutputLabel = New System.Windows.Forms.Label()
        Me.Case4InputLabel = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        CType(Me.graphBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Case1GroupBox.SuspendLayout()
        Me.Case2GroupBox.SuspendLayout()
        Me.Case3GroupBox.SuspendLayout()
        Me.Case4GroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'graphBox
        '
        Me.graphBox.Location = New System.Drawing.Point(12, 77)
        Me.graphBox.Name = "graphBox"
        Me.graphBox.Size = New System.Drawing.Size(595, 347)
        Me.graphBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.graphBox.TabIndex = 0
        Me.graphBox.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(189, 9)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(366, 32)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = " PDS 4.0  Graphical Output"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(179, 70)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 52
        Me.PictureBox1.TabStop = False
        '
        'Case1GroupBox
        '
        Me.Case1GroupBox.Controls.Add(Me.Case1DescriptionLabel)
        Me.Case1GroupBox.Controls.Add(Me.Case1OutputLabel)
        Me.Case1GroupBox.Controls.Add(Me.Case1InputLabel)
        Me.Case1GroupBox.Controls.Add(Me.Label4)
        Me.Case1GroupBox.Controls.Add(Me.Label3)
        Me.Case1GroupBox.Controls.Add(Me.Label1)
        Me.Case1GroupBox.Location = New System.Drawing.Point(12, 430)
        Me.Case1GroupBox.Name = "Case1GroupBox"
        Me.Case1GroupBox.Size = New System.Drawing.Size(565, 73)
        Me.Case1GroupBox.TabIndex = 54
        Me.Case1GroupBox.TabStop = False
        Me.Case1GroupBox.Text = "Case 1"
        '
        'Case1DescriptionLabel
        '
        Me.Case1DescriptionLabel.Location = New System.Drawing.Point(72, 52)
        Me.Case1DescriptionLabel.Name = "Case1DescriptionLabel"
        Me.Case1DescriptionLabel.Size = New System.Drawing.Size(487, 19)
        Me.Case1DescriptionLabel.TabIndex = 5
        Me.Case1DescriptionLabel.Text = "Temp Text"
        '
        'Case1OutputLabel
        '
        Me.Case1OutputLabel.Location = New System.Drawing.Point(72, 35)
        Me.Case1OutputLabel.Name = "Case1OutputLabel"
        Me.Case1OutputLabel.Size = New System.Drawing.Size(487, 20)
        Me.Case1OutputLabel.TabIndex = 4
        Me.Case1OutputLabel.Text = "Temp Text"
        '
        'Case1InputLabel
        '
        Me.Case1InputLabel.Location = New System.Drawing.Point(72, 16)
        Me.Case1InputLabel.Name = "Case1InputLabel"
        Me.Case1InputLabel.Size = New System.Drawing.Size(487, 19)
        Me.Case1InputLabel.TabIndex = 3
        Me.Case1InputLabel.Text = "Temp Text"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Description"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(28, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Output"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(35, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Input"
        '
        'Case2GroupBox
        '
        Me.Case2GroupBox.Controls.Add(Me.Case2DescriptionLabel)
        Me.Case2GroupBox.Controls.Add(Me.Case2OutputLabel)
        Me.Case2GroupBox.Controls.Add(Me.Case2InputLabel)
        Me.Case2GroupBox.Controls.Add(Me.Label8)
        Me.Case2GroupBox.Controls.Add(Me.Label9)
        Me.Case2GroupBox.Controls.Add(Me.Label10)
        Me.Case2GroupBox.ForeColor = System.Drawing.Color.DarkRed
        Me.Case2GroupBox.Location = New System.Drawing.Point(12, 503)
        Me.Case2GroupBox.Name = "Case2GroupBox"
        Me.Case2GroupBox.Size = New System.Drawing.Size(565, 76)
        Me.Case2GroupBox.TabIndex = 55
        Me.Case2GroupBox.TabStop = False
        Me.Case2GroupBox.Text = "Case 2"
        Me.Case2GroupBox.Visible = False
        '
        'Case2DescriptionLabel
        '
        Me.Case2DescriptionLabel.Location = New System.Drawing.Point(72, 54)
        Me.Case2DescriptionLabel.Name = "Case2DescriptionLabel"
        Me.Case2DescriptionLabel.Size = New System.Drawing.Size(487, 19)
        Me.Case2DescriptionLabel.TabIndex = 8
        Me.Case2DescriptionLabel.Text = "Temp Text"
        '
        'Case2OutputLabel
        '
        Me.Case2OutputLabel.Location = New System.Drawing.Point(72, 35)
        Me.Case2OutputLabel.Name = "Case2OutputLabel"
        Me.Case2OutputLabel.Size = New System.Drawing.Size(487, 19)
        Me.Case2OutputLabel.TabIndex = 7
        Me.Case2OutputLabel.Text = "Temp Text"
        '
        'Case2InputLabel
        '
        Me.Case2InputLabel.Location = New System.Drawing.Point(72, 16)
        Me.Case2InputLabel.Name = "Case2InputLabel"
        Me.Case2InputLabel.Size = New System.Drawing.Size(487, 19)
        Me.Case2InputLabel.TabIndex = 6
        Me.Case2InputLabel.Text = "Temp Text"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Description"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(27, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Output"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(35, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Input"
        '
        'Case3GroupBox
        '
        Me.Case3GroupBox.Controls.Add(Me.Case3DescriptionLabel)
        Me.Case3GroupBox.Controls.Add(Me.Case3OutputLabel)
        Me.Case3GroupBox.Controls.Add(Me.Case3InputLabel)
        Me.Case3GroupBox.Controls.Add(Me.Label11)
        Me.Case3GroupBox.Controls.Add(Me.Label12)
        Me.Case3GroupBox.Controls.Add(Me.Label13)
        Me.Case3GroupBox.ForeColor = System.Drawing.Color.DarkGreen
        Me.Case3GroupBox.Location = New System.Drawing.Point(12, 579)
        Me.Case3GroupBox.Name = "Case3GroupBox"
        Me.Case3GroupBox.Size = New System.Drawing.Size(565, 78)
        Me.Case3GroupBox.TabIndex = 56
        Me.Case3GroupBox.TabStop = False
        Me.Case3GroupBox.Text = "Case 3"
        Me.Case3GroupBox.Visible = False
        '
        'Case3DescriptionLabel
        '
        Me.Case3DescriptionLabel.Location = New System.Drawing.Point(73, 57)
        Me.Case3DescriptionLabel.Name = "Case3DescriptionLabel"
        Me.Case3DescriptionLabel.Size = New System.Drawing.Size(487, 19)
        Me.Case3DescriptionLabel.TabIndex = 8
        Me.Case3DescriptionLabel.Text = "Temp Text"
        '
        'Case3OutputLabel
        '
        Me.Case3OutputLabel.Location = New System.Drawing.Point(72, 35)
        Me.Case3OutputLabel.Name = "Case3OutputLabel"
        Me.Case3OutputLabel.Size = New System.Drawing.Size(487, 19)
        Me.Case3OutputLabel.TabIndex = 7
        Me.Case3OutputLabel.Text = "Temp Text"
        '
        'Case3InputLabel
        '
        Me.Case3InputLabel.Location = New System.Drawing.Point(72, 16)
        Me.Case3InputLabel.Name = "Case3InputLabel"
        Me.Case3InputLabel.Size = New System.Drawing.Size(487, 19)
        Me.Case3InputLabel.TabIndex = 6
        Me.Case3InputLabel.Text = "Temp Text"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 58)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Description"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(27, 35)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Output"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(35, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Input"
        '
        'DateTimeLabel
        '
        Me.DateTimeLabel.Location = New System.Drawing.Point(315, 47)
        Me.DateTimeLabel.Name = "DateTimeLabel"
        Me.DateTimeLabel.Size = New System.Drawing.Size(240, 24)
        Me.DateTimeLabel.TabIndex = 57
        Me.DateTimeLabel.Text = "time/date"
        Me.DateTimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Case4GroupBox
        '
        Me.Case4GroupBox.Controls.Add(Me.Case4DescriptionLabel)
        Me.Case4GroupBox.Controls.Add(Me.Case4OutputLabel)
        Me.Case4GroupBox.Controls.Add(Me.Case4InputLabel)
        Me.Case4GroupBox.Controls.Add(Me.Label14)
        Me.Case4GroupBox.Controls.Add(Me.Label15)
        Me.Case4GroupBox.Controls.Add(Me.Label16)
        Me.Case4GroupBox.ForeColor = System.Drawing.Color.Blue
        Me.Case4GroupBox.Location = New System.Drawing.Point(12, 660)
        Me.Case4GroupBox.Name = "Case4GroupBox"
        Me.Case4GroupBox.Size = New System.Drawing.Size(565, 79)
        Me.Case4GroupBox.TabIndex = 58
        Me.Case4GroupBox.TabStop = False
        Me.Case4GroupBox.Text = "Case 4"
        Me.Case4GroupBox.Visible = False
        '
        'Case4DescriptionLabel
        '
        Me.Case4DescriptionLabel.Location = New System.Drawing.Point(72, 55)
        Me.Case4DescriptionLabel.Name = "Case4DescriptionLabel"
        Me.Case4DescriptionLabel.Size = New System.Drawing.Size(487, 19)
        Me.Case4DescriptionLabel.TabIndex = 8
        Me.Case4DescriptionLabel.Text = "Temp Text"
        '
        'Case4OutputLabel
        '
        Me.Case4OutputLabel.Location = New System.Drawing.Point(72, 35)
        Me.Case4OutputLabel.Name = "Case4OutputLabel"
        Me.Case4OutputLabel.Size = New System.Drawing.Size(487, 19)
        Me.Case4OutputLabel.TabIndex = 7
        Me.Case4OutputLabel.Text = "Temp Text"
        '
        'Case4InputLabel
        '
        Me.Case4InputLabel.Location = New System.Drawing.Point(72, 16)
        Me.Case4InputLabel.Name = "Case4InputLabel"
        Me.Case4InputLabel.Size = New System.Drawing.Size(487, 19)
        Me.Case4InputLabel.TabIndex = 6
        Me.Case4InputLabel.Text = "Temp Text"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(9, 57)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Description"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(27, 35)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(39, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Output"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(35, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Input"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(18, 753)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(340, 15)
        Me.Label18.TabIndex = 59
        Me.Label18.Text = "Copyright 2010 Northwind Labs, Ltd., Springfield."
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(375, 777)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 13)
        Me.Label26.TabIndex = 76
        Me.Label26.Text = "Label26"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(315, 777)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(54, 13)
        Me.Label25.TabIndex = 75
        Me.Label25.Text = "Company:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(146, 777)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 13)
        Me.Label24.TabIndex = 74
        Me.Label24.Text = "Label24"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(75, 777)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 13)
        Me.Label23.TabIndex = 73
        Me.Label23.Text = "Licensed to:"
        '
        'Printout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(619, 813)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Case4GroupBox)
        Me.Controls.Add(Me.DateTimeLabel)
        Me.Controls.Add(Me.Case3GroupBox)
        Me.Controls.Add(Me.Case2GroupBox)
        Me.Controls.Add(Me.Case1GroupBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.graphBox)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Printout"
        Me.Text = "Printout"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.graphBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Case1GroupBox.ResumeLayout(False)
        Me.Case1GroupBox.PerformLayout()
        Me.Case2GroupBox.ResumeLayout(False)
        Me.Case2GroupBox.PerformLayout()
        Me.Case3GroupBox.ResumeLayout(False)
        Me.Case3GroupBox.PerformLayout()
        Me.Case4GroupBox.ResumeLayout(False)
        Me.Case4GroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents graphBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Case1GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Case2GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Case1DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents Case1OutputLabel As System.Windows.Forms.Label
    Friend WithEvents Case1InputLabel As System.Windows.Forms.Label
    Friend WithEvents DateTimeLabel As System.Windows.Forms.Label
    Friend WithEvents Case3GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Case3DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents Case3OutputLabel As System.Windows.Forms.Label
    Friend WithEvents Case3InputLabel As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Case2DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents Case2OutputLabel As System.Windows.Forms.Label
    Friend WithEvents Case2InputLabel As System.Windows.Forms.Label
    Friend WithEvents Case4GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Case4DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents Case4OutputLabel As System.Windows.Forms.Label
    Friend WithEvents Case4InputLabel As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
End Class
