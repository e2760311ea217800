<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.KryptonComboBox1 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonRichTextBox2 = New ComponentFactory.Krypton.Toolkit.KryptonRichTextBox()
        Me.KryptonRichTextBox1 = New ComponentFactory.Krypton.Toolkit.KryptonRichTextBox()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.KryptonComboBox2 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonRichTextBox3 = New ComponentFactory.Krypton.Toolkit.KryptonRichTextBox()
        Me.KryptonRichTextBox4 = New ComponentFactory.Krypton.Toolkit.KryptonRichTextBox()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonTextBox3 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonTextBox2 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonTextBox1 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.FileSelector = New System.Windows.Forms.OpenFileDialog()
        Me.KryptonButton6 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonTextBox4 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonComboBox3 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonTextBox5 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.KryptonComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.KryptonComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.KryptonComboBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(2, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(527, 307)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.KryptonComboBox1)
        Me.TabPage1.Controls.Add(Me.KryptonLabel3)
        Me.TabPage1.Controls.Add(Me.KryptonButton1)
        Me.TabPage1.Controls.Add(Me.KryptonRichTextBox2)
        Me.TabPage1.Controls.Add(Me.KryptonRichTextBox1)
        Me.TabPage1.Controls.Add(Me.KryptonLabel2)
        Me.TabPage1.Controls.Add(Me.KryptonLabel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(519, 281)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Encrypt"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'KryptonComboBox1
        '
        Me.KryptonComboBox1.DropDownWidth = 90
        Me.KryptonComboBox1.Items.AddRange(New Object() {"Binary", "Base64"})
        Me.KryptonComboBox1.Location = New System.Drawing.Point(318, 144)
        Me.KryptonComboBox1.Name = "KryptonComboBox1"
        Me.KryptonComboBox1.Size = New System.Drawing.Size(100, 21)
        Me.KryptonComboBox1.TabIndex = 14
        Me.KryptonComboBox1.Text = "Select A Value"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(202, 144)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(113, 20)
        Me.KryptonLabel3.TabIndex = 13
        Me.KryptonLabel3.Values.Text = "Choose Encryption"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(423, 142)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton1.TabIndex = 12
        Me.KryptonButton1.Values.Text = "Encrypt"
        '
        'KryptonRichTextBox2
        '
        Me.KryptonRichTextBox2.Location = New System.Drawing.Point(7, 40)
        Me.KryptonRichTextBox2.Name = "KryptonRichTextBox2"
        Me.KryptonRichTextBox2.Size = New System.Drawing.Size(506, 96)
        Me.KryptonRichTextBox2.TabIndex = 6
        Me.KryptonRichTextBox2.Text = ""
        '
        'KryptonRichTextBox1
        '
        Me.KryptonRichTextBox1.Location = New System.Drawing.Point(6, 175)
        Me.KryptonRichTextBox1.Name = "KryptonRichTextBox1"
        Me.KryptonRichTextBox1.ReadOnly = True
        Me.KryptonRichTextBox1.Size = New System.Drawing.Size(507, 96)
        Me.KryptonRichTextBox1.TabIndex = 5
        Me.KryptonRichTextBox1.Text = ""
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(7, 11)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(125, 20)
        Me.KryptonLabel2.TabIndex = 3
        Me.KryptonLabel2.Values.Text = "Text To Be Encrypted"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(6, 149)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel1.TabIndex = 2
        Me.KryptonLabel1.Values.Text = "Encrypted Text"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.KryptonComboBox2)
        Me.TabPage2.Controls.Add(Me.KryptonButton2)
        Me.TabPage2.Controls.Add(Me.KryptonRichTextBox3)
        Me.TabPage2.Controls.Add(Me.KryptonRichTextBox4)
        Me.TabPage2.Controls.Add(Me.KryptonLabel6)
        Me.TabPage2.Controls.Add(Me.KryptonLabel5)
        Me.TabPage2.Controls.Add(Me.KryptonLabel4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(519, 281)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Decrypt"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'KryptonComboBox2
        '
        Me.KryptonComboBox2.DropDownWidth = 133
        Me.KryptonComboBox2.Items.AddRange(New Object() {"Binary", "Base64"})
        Me.KryptonComboBox2.Location = New System.Drawing.Point(286, 132)
        Me.KryptonComboBox2.Name = "KryptonComboBox2"
        Me.KryptonComboBox2.Size = New System.Drawing.Size(133, 21)
        Me.KryptonComboBox2.TabIndex = 7
        Me.KryptonComboBox2.Text = "Select The Decrypter"
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Location = New System.Drawing.Point(425, 130)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton2.TabIndex = 6
        Me.KryptonButton2.Values.Text = "Decrypt"
        '
        'KryptonRichTextBox3
        '
        Me.KryptonRichTextBox3.Location = New System.Drawing.Point(3, 161)
        Me.KryptonRichTextBox3.Name = "KryptonRichTextBox3"
        Me.KryptonRichTextBox3.Size = New System.Drawing.Size(513, 118)
        Me.KryptonRichTextBox3.TabIndex = 5
        Me.KryptonRichTextBox3.Text = ""
        '
        'KryptonRichTextBox4
        '
        Me.KryptonRichTextBox4.Location = New System.Drawing.Point(6, 28)
        Me.KryptonRichTextBox4.Name = "KryptonRichTextBox4"
        Me.KryptonRichTextBox4.Size = New System.Drawing.Size(513, 96)
        Me.KryptonRichTextBox4.TabIndex = 4
        Me.KryptonRichTextBox4.Text = ""
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(167, 133)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(115, 20)
        Me.KryptonLabel6.TabIndex = 2
        Me.KryptonLabel6.Values.Text = "Choose Decryption"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(8, 138)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(93, 20)
        Me.KryptonLabel5.TabIndex = 1
        Me.KryptonLabel5.Values.Text = "Decrypted Text"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(6, 6)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(137, 20)
        Me.KryptonLabel4.TabIndex = 0
        Me.KryptonLabel4.Values.Text = "String To Be Decrypted"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.KryptonLabel10)
        Me.TabPage3.Controls.Add(Me.KryptonTextBox3)
        Me.TabPage3.Controls.Add(Me.KryptonButton5)
        Me.TabPage3.Controls.Add(Me.KryptonLabel9)
        Me.TabPage3.Controls.Add(Me.KryptonLabel8)
        Me.TabPage3.Controls.Add(Me.KryptonTextBox2)
        Me.TabPage3.Controls.Add(Me.KryptonTextBox1)
        Me.TabPage3.Controls.Add(Me.KryptonLabel7)
        Me.TabPage3.Controls.Add(Me.KryptonButton4)
        Me.TabPage3.Controls.Add(Me.KryptonButton3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(519, 281)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Calculate Checksum"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(187, 80)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(154, 20)
        Me.KryptonLabel10.TabIndex = 9
        Me.KryptonLabel10.Values.Text = "MD5 Checksum Calculator"
        '
        'KryptonTextBox3
        '
        Me.KryptonTextBox3.Location = New System.Drawing.Point(141, 172)
        Me.KryptonTextBox3.Name = "KryptonTextBox3"
        Me.KryptonTextBox3.Size = New System.Drawing.Size(230, 20)
        Me.KryptonTextBox3.TabIndex = 8
        '
        'KryptonButton5
        '
        Me.KryptonButton5.Location = New System.Drawing.Point(377, 167)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton5.TabIndex = 7
        Me.KryptonButton5.Values.Text = "Compare"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(75, 172)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel9.TabIndex = 6
        Me.KryptonLabel9.Values.Text = "Compare"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(69, 139)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel8.TabIndex = 5
        Me.KryptonLabel8.Values.Text = "Checksum"
        '
        'KryptonTextBox2
        '
        Me.KryptonTextBox2.Location = New System.Drawing.Point(141, 139)
        Me.KryptonTextBox2.Name = "KryptonTextBox2"
        Me.KryptonTextBox2.Size = New System.Drawing.Size(230, 20)
        Me.KryptonTextBox2.TabIndex = 4
        '
        'KryptonTextBox1
        '
        Me.KryptonTextBox1.Location = New System.Drawing.Point(141, 106)
        Me.KryptonTextBox1.Name = "KryptonTextBox1"
        Me.KryptonTextBox1.Size = New System.Drawing.Size(230, 20)
        Me.KryptonTextBox1.TabIndex = 3
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(103, 106)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(32, 20)
        Me.KryptonLabel7.TabIndex = 2
        Me.KryptonLabel7.Values.Text = "File:"
        '
        'KryptonButton4
        '
        Me.KryptonButton4.Location = New System.Drawing.Point(377, 103)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton4.TabIndex = 1
        Me.KryptonButton4.Values.Text = "Browse"
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Location = New System.Drawing.Point(377, 136)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton3.TabIndex = 0
        Me.KryptonButton3.Values.Text = "Calculate"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.KryptonLabel14)
        Me.TabPage4.Controls.Add(Me.KryptonComboBox3)
        Me.TabPage4.Controls.Add(Me.KryptonLabel13)
        Me.TabPage4.Controls.Add(Me.KryptonLabel12)
        Me.TabPage4.Controls.Add(Me.KryptonLabel11)
        Me.TabPage4.Controls.Add(Me.KryptonTextBox5)
        Me.TabPage4.Controls.Add(Me.KryptonTextBox4)
        Me.TabPage4.Controls.Add(Me.KryptonButton6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(519, 281)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Calculate Hashes"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'FileSelector
        '
        Me.FileSelector.FileName = "Select A File"
        '
        'KryptonButton6
        '
        Me.KryptonButton6.Location = New System.Drawing.Point(420, 141)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.Size = New System.Drawing.Size(96, 25)
        Me.KryptonButton6.TabIndex = 0
        Me.KryptonButton6.Values.Text = "Hash"
        '
        'KryptonTextBox4
        '
        Me.KryptonTextBox4.Location = New System.Drawing.Point(3, 172)
        Me.KryptonTextBox4.Multiline = True
        Me.KryptonTextBox4.Name = "KryptonTextBox4"
        Me.KryptonTextBox4.Size = New System.Drawing.Size(513, 106)
        Me.KryptonTextBox4.TabIndex = 1
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(171, 145)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(141, 20)
        Me.KryptonLabel11.TabIndex = 3
        Me.KryptonLabel11.Values.Text = "Choose Hashing Format"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(6, 23)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(81, 20)
        Me.KryptonLabel12.TabIndex = 4
        Me.KryptonLabel12.Values.Text = "Text To Hash"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(10, 149)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(85, 20)
        Me.KryptonLabel13.TabIndex = 5
        Me.KryptonLabel13.Values.Text = "Hashed Value"
        '
        'KryptonComboBox3
        '
        Me.KryptonComboBox3.DropDownWidth = 98
        Me.KryptonComboBox3.Items.AddRange(New Object() {"MD5", "SHA512"})
        Me.KryptonComboBox3.Location = New System.Drawing.Point(318, 144)
        Me.KryptonComboBox3.Name = "KryptonComboBox3"
        Me.KryptonComboBox3.Size = New System.Drawing.Size(98, 21)
        Me.KryptonComboBox3.TabIndex = 6
        Me.KryptonComboBox3.Text = "Select A Value"
        '
        'KryptonTextBox5
        '
        Me.KryptonTextBox5.Location = New System.Drawing.Point(6, 49)
        Me.KryptonTextBox5.Multiline = True
        Me.KryptonTextBox5.Name = "KryptonTextBox5"
        Me.KryptonTextBox5.Size = New System.Drawing.Size(510, 86)
        Me.KryptonTextBox5.TabIndex = 2
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(148, 3)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(198, 20)
        Me.KryptonLabel14.TabIndex = 7
        Me.KryptonLabel14.Values.Text = "MD5 And SHA512 Hash Generator"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(528, 306)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "CryptX "
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.KryptonComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.KryptonComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.KryptonComboBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents KryptonComboBox1 As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonRichTextBox2 As ComponentFactory.Krypton.Toolkit.KryptonRichTextBox
    Friend WithEvents KryptonRichTextBox1 As ComponentFactory.Krypton.Toolkit.KryptonRichTextBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents KryptonComboBox2 As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonRichTextBox3 As ComponentFactory.Krypton.Toolkit.KryptonRichTextBox
    Friend WithEvents KryptonRichTextBox4 As ComponentFactory.Krypton.Toolkit.KryptonRichTextBox
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonTextBox3 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonButton5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonTextBox2 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonTextBox1 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents FileSelector As System.Windows.Forms.OpenFileDialog
    Friend WithEvents KryptonComboBox3 As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonTextBox4 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonButton6 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonTextBox5 As ComponentFactory.Krypton.Toolkit.KryptonTextBox

End Class
