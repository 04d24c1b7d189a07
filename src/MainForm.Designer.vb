<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblURL = New System.Windows.Forms.Label()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.lblTITLE = New System.Windows.Forms.Label()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.ICO = New System.Windows.Forms.PictureBox()
        Me.ORDERBUTTON = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RESULTS = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblShortDesc = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.chkSeparate = New System.Windows.Forms.CheckBox()
        Me.chkCapitalize = New System.Windows.Forms.CheckBox()
        Me.chkAddCounter = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.rCSV = New System.Windows.Forms.RadioButton()
        Me.rTXT = New System.Windows.Forms.RadioButton()
        Me.chkOpen = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rMale = New System.Windows.Forms.RadioButton()
        Me.rFemale = New System.Windows.Forms.RadioButton()
        Me.rMaleFemale = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.age2 = New System.Windows.Forms.TextBox()
        Me.age1 = New System.Windows.Forms.TextBox()
        Me.chkAge = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkSurname = New System.Windows.Forms.CheckBox()
        Me.AMT = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.chkMiddle = New System.Windows.Forms.CheckBox()
        Me.Panel1.SuspendLayout()
        CType(Me.ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblURL)
        Me.Panel1.Controls.Add(Me.lblCopyright)
        Me.Panel1.Location = New System.Drawing.Point(12, 421)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(653, 34)
        Me.Panel1.TabIndex = 0
        '
        'lblURL
        '
        Me.lblURL.AutoSize = True
        Me.lblURL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblURL.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblURL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblURL.Location = New System.Drawing.Point(400, 11)
        Me.lblURL.Name = "lblURL"
        Me.lblURL.Size = New System.Drawing.Size(213, 13)
        Me.lblURL.TabIndex = 1
        Me.lblURL.Text = "https://obrilinsoftware.com"
        '
        'lblCopyright
        '
        Me.lblCopyright.AutoSize = True
        Me.lblCopyright.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyright.Location = New System.Drawing.Point(10, 11)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(224, 13)
        Me.lblCopyright.TabIndex = 0
        Me.lblCopyright.Text = "Copyright © ObriLin Software"
        '
        'lblTITLE
        '
        Me.lblTITLE.AutoSize = True
        Me.lblTITLE.BackColor = System.Drawing.Color.White
        Me.lblTITLE.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTITLE.Location = New System.Drawing.Point(65, 9)
        Me.lblTITLE.Name = "lblTITLE"
        Me.lblTITLE.Size = New System.Drawing.Size(171, 24)
        Me.lblTITLE.TabIndex = 1
        Me.lblTITLE.Text = "Application Title"
        '
        'lblLine
        '
        Me.lblLine.BackColor = System.Drawing.Color.White
        Me.lblLine.Location = New System.Drawing.Point(-39, -1)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(1020, 53)
        Me.lblLine.TabIndex = 2
        '
        'ICO
        '
        Me.ICO.Image = CType(resources.GetObject("ICO.Image"), System.Drawing.Image)
        Me.ICO.Location = New System.Drawing.Point(5, 2)
        Me.ICO.Name = "ICO"
        Me.ICO.Size = New System.Drawing.Size(45, 45)
        Me.ICO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ICO.TabIndex = 3
        Me.ICO.TabStop = False
        '
        'ORDERBUTTON
        '
        Me.ORDERBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ORDERBUTTON.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.ORDERBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ORDERBUTTON.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORDERBUTTON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ORDERBUTTON.Location = New System.Drawing.Point(532, 9)
        Me.ORDERBUTTON.Name = "ORDERBUTTON"
        Me.ORDERBUTTON.Size = New System.Drawing.Size(110, 30)
        Me.ORDERBUTTON.TabIndex = 4
        Me.ORDERBUTTON.Text = "Buy it Now"
        Me.ORDERBUTTON.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(-14, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1020, 1)
        Me.Label1.TabIndex = 5
        '
        'RESULTS
        '
        Me.RESULTS.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RESULTS.FormattingEnabled = True
        Me.RESULTS.ItemHeight = 12
        Me.RESULTS.Location = New System.Drawing.Point(12, 341)
        Me.RESULTS.Name = "RESULTS"
        Me.RESULTS.Size = New System.Drawing.Size(656, 64)
        Me.RESULTS.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(28, 95)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(152, 67)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Advanced Usage Options"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 323)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Results"
        '
        'lblShortDesc
        '
        Me.lblShortDesc.AutoSize = True
        Me.lblShortDesc.BackColor = System.Drawing.Color.White
        Me.lblShortDesc.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShortDesc.Location = New System.Drawing.Point(66, 33)
        Me.lblShortDesc.Name = "lblShortDesc"
        Me.lblShortDesc.Size = New System.Drawing.Size(82, 14)
        Me.lblShortDesc.TabIndex = 13
        Me.lblShortDesc.Text = "Application Title"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.chkSeparate)
        Me.Panel2.Controls.Add(Me.chkCapitalize)
        Me.Panel2.Controls.Add(Me.chkAddCounter)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.rCSV)
        Me.Panel2.Controls.Add(Me.rTXT)
        Me.Panel2.Controls.Add(Me.chkOpen)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(31, 212)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(637, 89)
        Me.Panel2.TabIndex = 14
        '
        'chkSeparate
        '
        Me.chkSeparate.AutoSize = True
        Me.chkSeparate.Enabled = False
        Me.chkSeparate.Location = New System.Drawing.Point(208, 55)
        Me.chkSeparate.Name = "chkSeparate"
        Me.chkSeparate.Size = New System.Drawing.Size(187, 17)
        Me.chkSeparate.TabIndex = 18
        Me.chkSeparate.Text = "Seperate Names by Column"
        Me.chkSeparate.UseVisualStyleBackColor = True
        '
        'chkCapitalize
        '
        Me.chkCapitalize.AutoSize = True
        Me.chkCapitalize.Checked = True
        Me.chkCapitalize.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCapitalize.Location = New System.Drawing.Point(208, 15)
        Me.chkCapitalize.Name = "chkCapitalize"
        Me.chkCapitalize.Size = New System.Drawing.Size(142, 17)
        Me.chkCapitalize.TabIndex = 17
        Me.chkCapitalize.Text = "Capitalize First Char"
        Me.chkCapitalize.UseVisualStyleBackColor = True
        '
        'chkAddCounter
        '
        Me.chkAddCounter.AutoSize = True
        Me.chkAddCounter.Checked = True
        Me.chkAddCounter.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAddCounter.Location = New System.Drawing.Point(208, 35)
        Me.chkAddCounter.Name = "chkAddCounter"
        Me.chkAddCounter.Size = New System.Drawing.Size(98, 17)
        Me.chkAddCounter.TabIndex = 15
        Me.chkAddCounter.Text = "Add Counter"
        Me.chkAddCounter.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(423, 29)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(197, 51)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "Export Names"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'rCSV
        '
        Me.rCSV.AutoSize = True
        Me.rCSV.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rCSV.Location = New System.Drawing.Point(21, 51)
        Me.rCSV.Name = "rCSV"
        Me.rCSV.Size = New System.Drawing.Size(105, 20)
        Me.rCSV.TabIndex = 13
        Me.rCSV.Text = "Excel (.csv)"
        Me.rCSV.UseVisualStyleBackColor = True
        '
        'rTXT
        '
        Me.rTXT.AutoSize = True
        Me.rTXT.Checked = True
        Me.rTXT.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rTXT.Location = New System.Drawing.Point(21, 30)
        Me.rTXT.Name = "rTXT"
        Me.rTXT.Size = New System.Drawing.Size(125, 20)
        Me.rTXT.TabIndex = 12
        Me.rTXT.TabStop = True
        Me.rTXT.Text = "Text List (.txt)"
        Me.rTXT.UseVisualStyleBackColor = True
        '
        'chkOpen
        '
        Me.chkOpen.AutoSize = True
        Me.chkOpen.Checked = True
        Me.chkOpen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOpen.Location = New System.Drawing.Point(437, 9)
        Me.chkOpen.Name = "chkOpen"
        Me.chkOpen.Size = New System.Drawing.Size(174, 17)
        Me.chkOpen.TabIndex = 11
        Me.chkOpen.Text = "Open File When Complete"
        Me.chkOpen.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(-3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Output Options"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rMale)
        Me.Panel3.Controls.Add(Me.rFemale)
        Me.Panel3.Controls.Add(Me.rMaleFemale)
        Me.Panel3.Location = New System.Drawing.Point(198, 95)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(197, 95)
        Me.Panel3.TabIndex = 16
        '
        'rMale
        '
        Me.rMale.AutoSize = True
        Me.rMale.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rMale.Location = New System.Drawing.Point(3, 25)
        Me.rMale.Name = "rMale"
        Me.rMale.Size = New System.Drawing.Size(104, 20)
        Me.rMale.TabIndex = 16
        Me.rMale.Text = "Male Names"
        Me.rMale.UseVisualStyleBackColor = True
        '
        'rFemale
        '
        Me.rFemale.AutoSize = True
        Me.rFemale.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rFemale.Location = New System.Drawing.Point(3, 47)
        Me.rFemale.Name = "rFemale"
        Me.rFemale.Size = New System.Drawing.Size(120, 20)
        Me.rFemale.TabIndex = 15
        Me.rFemale.Text = "Female Names"
        Me.rFemale.UseVisualStyleBackColor = True
        '
        'rMaleFemale
        '
        Me.rMaleFemale.AutoSize = True
        Me.rMaleFemale.Checked = True
        Me.rMaleFemale.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rMaleFemale.Location = New System.Drawing.Point(3, 3)
        Me.rMaleFemale.Name = "rMaleFemale"
        Me.rMaleFemale.Size = New System.Drawing.Size(184, 20)
        Me.rMaleFemale.TabIndex = 14
        Me.rMaleFemale.TabStop = True
        Me.rMaleFemale.Text = "Male and Female Names"
        Me.rMaleFemale.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.chkMiddle)
        Me.Panel5.Controls.Add(Me.age2)
        Me.Panel5.Controls.Add(Me.age1)
        Me.Panel5.Controls.Add(Me.chkAge)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Controls.Add(Me.chkSurname)
        Me.Panel5.Controls.Add(Me.AMT)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Location = New System.Drawing.Point(403, 62)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(257, 130)
        Me.Panel5.TabIndex = 18
        '
        'age2
        '
        Me.age2.Enabled = False
        Me.age2.Location = New System.Drawing.Point(217, 85)
        Me.age2.MaxLength = 5
        Me.age2.Name = "age2"
        Me.age2.Size = New System.Drawing.Size(28, 21)
        Me.age2.TabIndex = 19
        Me.age2.Text = "70"
        '
        'age1
        '
        Me.age1.Enabled = False
        Me.age1.Location = New System.Drawing.Point(158, 85)
        Me.age1.MaxLength = 5
        Me.age1.Name = "age1"
        Me.age1.Size = New System.Drawing.Size(28, 21)
        Me.age1.TabIndex = 18
        Me.age1.Text = "18"
        '
        'chkAge
        '
        Me.chkAge.AutoSize = True
        Me.chkAge.Location = New System.Drawing.Point(9, 88)
        Me.chkAge.Name = "chkAge"
        Me.chkAge.Size = New System.Drawing.Size(147, 17)
        Me.chkAge.TabIndex = 17
        Me.chkAge.Text = "Include Age Between"
        Me.chkAge.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 18)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "How many names?"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkSurname
        '
        Me.chkSurname.AutoSize = True
        Me.chkSurname.Checked = True
        Me.chkSurname.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSurname.Location = New System.Drawing.Point(9, 69)
        Me.chkSurname.Name = "chkSurname"
        Me.chkSurname.Size = New System.Drawing.Size(130, 17)
        Me.chkSurname.TabIndex = 16
        Me.chkSurname.Text = "Include Surnames"
        Me.chkSurname.UseVisualStyleBackColor = True
        '
        'AMT
        '
        Me.AMT.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AMT.FormattingEnabled = True
        Me.AMT.Location = New System.Drawing.Point(8, 37)
        Me.AMT.Name = "AMT"
        Me.AMT.Size = New System.Drawing.Size(150, 26)
        Me.AMT.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(187, 89)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "and"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(-74, 252)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 42)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'chkMiddle
        '
        Me.chkMiddle.AutoSize = True
        Me.chkMiddle.Location = New System.Drawing.Point(9, 108)
        Me.chkMiddle.Name = "chkMiddle"
        Me.chkMiddle.Size = New System.Drawing.Size(145, 17)
        Me.chkMiddle.TabIndex = 21
        Me.chkMiddle.Text = "Include Middle Name"
        Me.chkMiddle.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(684, 472)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lblShortDesc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RESULTS)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ORDERBUTTON)
        Me.Controls.Add(Me.ICO)
        Me.Controls.Add(Me.lblTITLE)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblLine)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Generate Word List"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ICO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblURL As System.Windows.Forms.Label
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents lblTITLE As System.Windows.Forms.Label
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents ICO As System.Windows.Forms.PictureBox
    Friend WithEvents ORDERBUTTON As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RESULTS As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblShortDesc As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents rCSV As System.Windows.Forms.RadioButton
    Friend WithEvents rTXT As System.Windows.Forms.RadioButton
    Friend WithEvents chkOpen As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkAddCounter As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents rMale As System.Windows.Forms.RadioButton
    Friend WithEvents rFemale As System.Windows.Forms.RadioButton
    Friend WithEvents rMaleFemale As System.Windows.Forms.RadioButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents chkSurname As System.Windows.Forms.CheckBox
    Friend WithEvents AMT As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents chkCapitalize As System.Windows.Forms.CheckBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents chkSeparate As System.Windows.Forms.CheckBox
    Friend WithEvents age2 As System.Windows.Forms.TextBox
    Friend WithEvents age1 As System.Windows.Forms.TextBox
    Friend WithEvents chkAge As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkMiddle As System.Windows.Forms.CheckBox

End Class
