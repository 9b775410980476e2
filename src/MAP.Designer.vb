<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MAP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MAP))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.btn_OpenFile = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.num_LinesToRemove = New System.Windows.Forms.NumericUpDown()
        Me.btnAutoRemoveSet = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.num_RemoveInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chk_EnableLineRemoval = New System.Windows.Forms.CheckBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.lbl_Done = New System.Windows.Forms.Label()
        Me.lbl_OutputLocation = New System.Windows.Forms.Label()
        Me.lbl_XYZFileLocation = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btn_OutputFolderSelect = New System.Windows.Forms.Button()
        Me.btn_Process = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.num_LinesToRemove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_RemoveInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btn_OpenFile
        '
        Me.btn_OpenFile.ForeColor = System.Drawing.Color.Black
        Me.btn_OpenFile.Location = New System.Drawing.Point(34, 65)
        Me.btn_OpenFile.Name = "btn_OpenFile"
        Me.btn_OpenFile.Size = New System.Drawing.Size(154, 31)
        Me.btn_OpenFile.TabIndex = 0
        Me.btn_OpenFile.Text = "Open File"
        Me.btn_OpenFile.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(286, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Step 1: Select .XYZ file to process"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Cambria", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(250, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 43)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "M.A.P"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Cambria", 27.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gold
        Me.Label3.Location = New System.Drawing.Point(356, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 43)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Gold Edition"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(306, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(195, 19)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "MAGIC ARRAY PROCESSOR"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.lbl_Done)
        Me.GroupBox1.Controls.Add(Me.lbl_OutputLocation)
        Me.GroupBox1.Controls.Add(Me.lbl_XYZFileLocation)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.btn_OutputFolderSelect)
        Me.GroupBox1.Controls.Add(Me.btn_Process)
        Me.GroupBox1.Controls.Add(Me.btn_OpenFile)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Gold
        Me.GroupBox1.Location = New System.Drawing.Point(29, 108)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(722, 322)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(225, 321)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(154, 31)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "PREVIEW"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.num_LinesToRemove)
        Me.GroupBox2.Controls.Add(Me.btnAutoRemoveSet)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.num_RemoveInterval)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.chk_EnableLineRemoval)
        Me.GroupBox2.Location = New System.Drawing.Point(409, 28)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(295, 114)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        Me.GroupBox2.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(408, 20)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Step 2: Adjust Line Removal (No Longer Needed!)"
        '
        'num_LinesToRemove
        '
        Me.num_LinesToRemove.Location = New System.Drawing.Point(69, 69)
        Me.num_LinesToRemove.Name = "num_LinesToRemove"
        Me.num_LinesToRemove.Size = New System.Drawing.Size(57, 20)
        Me.num_LinesToRemove.TabIndex = 5
        Me.num_LinesToRemove.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'btnAutoRemoveSet
        '
        Me.btnAutoRemoveSet.Enabled = False
        Me.btnAutoRemoveSet.ForeColor = System.Drawing.Color.Black
        Me.btnAutoRemoveSet.Location = New System.Drawing.Point(282, 69)
        Me.btnAutoRemoveSet.Name = "btnAutoRemoveSet"
        Me.btnAutoRemoveSet.Size = New System.Drawing.Size(53, 20)
        Me.btnAutoRemoveSet.TabIndex = 16
        Me.btnAutoRemoveSet.Text = "Auto"
        Me.btnAutoRemoveSet.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Remove"
        '
        'num_RemoveInterval
        '
        Me.num_RemoveInterval.Location = New System.Drawing.Point(219, 69)
        Me.num_RemoveInterval.Name = "num_RemoveInterval"
        Me.num_RemoveInterval.Size = New System.Drawing.Size(57, 20)
        Me.num_RemoveInterval.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(132, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "lines after every"
        '
        'chk_EnableLineRemoval
        '
        Me.chk_EnableLineRemoval.AutoSize = True
        Me.chk_EnableLineRemoval.Checked = True
        Me.chk_EnableLineRemoval.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_EnableLineRemoval.Enabled = False
        Me.chk_EnableLineRemoval.Location = New System.Drawing.Point(19, 46)
        Me.chk_EnableLineRemoval.Name = "chk_EnableLineRemoval"
        Me.chk_EnableLineRemoval.Size = New System.Drawing.Size(118, 17)
        Me.chk_EnableLineRemoval.TabIndex = 9
        Me.chk_EnableLineRemoval.Text = "Enable line removal"
        Me.chk_EnableLineRemoval.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(409, 166)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(295, 186)
        Me.ListBox1.TabIndex = 17
        Me.ListBox1.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(34, 273)
        Me.ProgressBar1.MarqueeAnimationSpeed = 50
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(154, 10)
        Me.ProgressBar1.Step = 5
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 5
        Me.ProgressBar1.Value = 10
        Me.ProgressBar1.Visible = False
        '
        'lbl_Done
        '
        Me.lbl_Done.AutoSize = True
        Me.lbl_Done.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_Done.Location = New System.Drawing.Point(212, 245)
        Me.lbl_Done.Name = "lbl_Done"
        Me.lbl_Done.Size = New System.Drawing.Size(45, 13)
        Me.lbl_Done.TabIndex = 14
        Me.lbl_Done.Text = "Label12"
        '
        'lbl_OutputLocation
        '
        Me.lbl_OutputLocation.AutoSize = True
        Me.lbl_OutputLocation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_OutputLocation.Location = New System.Drawing.Point(212, 166)
        Me.lbl_OutputLocation.Name = "lbl_OutputLocation"
        Me.lbl_OutputLocation.Size = New System.Drawing.Size(45, 13)
        Me.lbl_OutputLocation.TabIndex = 13
        Me.lbl_OutputLocation.Text = "Label11"
        '
        'lbl_XYZFileLocation
        '
        Me.lbl_XYZFileLocation.AutoSize = True
        Me.lbl_XYZFileLocation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_XYZFileLocation.Location = New System.Drawing.Point(212, 74)
        Me.lbl_XYZFileLocation.Name = "lbl_XYZFileLocation"
        Me.lbl_XYZFileLocation.Size = New System.Drawing.Size(45, 13)
        Me.lbl_XYZFileLocation.TabIndex = 12
        Me.lbl_XYZFileLocation.Text = "Label10"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(21, 201)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(119, 20)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Step 3: Magic"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(21, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(313, 20)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Step 2: Select Output Folder Location"
        '
        'btn_OutputFolderSelect
        '
        Me.btn_OutputFolderSelect.ForeColor = System.Drawing.Color.Black
        Me.btn_OutputFolderSelect.Location = New System.Drawing.Point(34, 157)
        Me.btn_OutputFolderSelect.Name = "btn_OutputFolderSelect"
        Me.btn_OutputFolderSelect.Size = New System.Drawing.Size(154, 31)
        Me.btn_OutputFolderSelect.TabIndex = 3
        Me.btn_OutputFolderSelect.Text = "Select Output Folder"
        Me.btn_OutputFolderSelect.UseVisualStyleBackColor = True
        '
        'btn_Process
        '
        Me.btn_Process.ForeColor = System.Drawing.Color.Black
        Me.btn_Process.Location = New System.Drawing.Point(34, 236)
        Me.btn_Process.Name = "btn_Process"
        Me.btn_Process.Size = New System.Drawing.Size(154, 31)
        Me.btn_Process.TabIndex = 2
        Me.btn_Process.Text = "Do it!"
        Me.btn_Process.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(-80, 227)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(315, 264)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(428, 254)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(240, 206)
        Me.PictureBox3.TabIndex = 8
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(627, -33)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(193, 189)
        Me.PictureBox4.TabIndex = 10
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(29, 9)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(95, 88)
        Me.PictureBox5.TabIndex = 11
        Me.PictureBox5.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(275, 81)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(240, 206)
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'MAP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(790, 460)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(806, 499)
        Me.MinimumSize = New System.Drawing.Size(806, 499)
        Me.Name = "MAP"
        Me.Text = "M.A.P - Version 1.0.0"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.num_LinesToRemove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_RemoveInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents btn_OpenFile As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents Label6 As Label
    Friend WithEvents num_LinesToRemove As NumericUpDown
    Friend WithEvents Label5 As Label
    Friend WithEvents btn_OutputFolderSelect As Button
    Friend WithEvents btn_Process As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents chk_EnableLineRemoval As CheckBox
    Friend WithEvents Label7 As Label
    Friend WithEvents num_RemoveInterval As NumericUpDown
    Friend WithEvents lbl_Done As Label
    Friend WithEvents lbl_OutputLocation As Label
    Friend WithEvents lbl_XYZFileLocation As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents btnAutoRemoveSet As Button
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Button1 As Button
    Friend WithEvents PictureBox2 As PictureBox
End Class
