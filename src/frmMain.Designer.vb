Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents txtDir As System.Windows.Forms.TextBox
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents DirD As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelA As System.Windows.Forms.Label
    Friend WithEvents FileCount As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DirCount As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtFiles As System.Windows.Forms.TextBox
    Friend WithEvents txtDirs As System.Windows.Forms.TextBox
    Friend WithEvents ExpFiles As System.Windows.Forms.Label
    Friend WithEvents ExpDirs As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtExePath As System.Windows.Forms.TextBox
    Friend WithEvents btnRun As System.Windows.Forms.Button
    Friend WithEvents Process As System.Diagnostics.Process
    Friend WithEvents btnFileBrowse As System.Windows.Forms.Button
    Friend WithEvents FileD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnC1 As System.Windows.Forms.Button
    Friend WithEvents btnC2 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.FileCount = New System.Windows.Forms.Label
        Me.txtDir = New System.Windows.Forms.TextBox
        Me.btnGo = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.DirD = New System.Windows.Forms.FolderBrowserDialog
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DirCount = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelA = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtFiles = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtDirs = New System.Windows.Forms.TextBox
        Me.ExpFiles = New System.Windows.Forms.Label
        Me.ExpDirs = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtExePath = New System.Windows.Forms.TextBox
        Me.btnRun = New System.Windows.Forms.Button
        Me.Process = New System.Diagnostics.Process
        Me.btnFileBrowse = New System.Windows.Forms.Button
        Me.FileD = New System.Windows.Forms.OpenFileDialog
        Me.btnC1 = New System.Windows.Forms.Button
        Me.btnC2 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'FileCount
        '
        Me.FileCount.BackColor = System.Drawing.Color.Black
        Me.FileCount.Font = New System.Drawing.Font("Copperplate Gothic Light", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileCount.ForeColor = System.Drawing.Color.Red
        Me.FileCount.Location = New System.Drawing.Point(80, 24)
        Me.FileCount.Name = "FileCount"
        Me.FileCount.Size = New System.Drawing.Size(368, 23)
        Me.FileCount.TabIndex = 1
        Me.FileCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDir
        '
        Me.txtDir.BackColor = System.Drawing.Color.White
        Me.txtDir.ForeColor = System.Drawing.Color.Red
        Me.txtDir.Location = New System.Drawing.Point(8, 96)
        Me.txtDir.Name = "txtDir"
        Me.txtDir.Size = New System.Drawing.Size(424, 20)
        Me.txtDir.TabIndex = 2
        Me.txtDir.Text = ""
        '
        'btnGo
        '
        Me.btnGo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGo.Font = New System.Drawing.Font("Copperplate Gothic Light", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGo.ForeColor = System.Drawing.Color.Red
        Me.btnGo.Location = New System.Drawing.Point(8, 120)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(128, 23)
        Me.btnGo.TabIndex = 3
        Me.btnGo.Text = "Fetch File Info"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Copperplate Gothic Light", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(8, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(288, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Enter Directory Path To Scan:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Copperplate Gothic Bold", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.Location = New System.Drawing.Point(-1, -1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(505, 73)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "- File Fetcher -"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(0, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(496, 3)
        Me.Label4.TabIndex = 6
        '
        'btnBrowse
        '
        Me.btnBrowse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowse.ForeColor = System.Drawing.Color.Red
        Me.btnBrowse.Location = New System.Drawing.Point(440, 96)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(24, 20)
        Me.btnBrowse.TabIndex = 7
        Me.btnBrowse.Text = "..."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DirCount)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.LabelA)
        Me.GroupBox1.Controls.Add(Me.FileCount)
        Me.GroupBox1.Font = New System.Drawing.Font("Copperplate Gothic Light", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(8, 168)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(456, 80)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Overall Results"
        '
        'DirCount
        '
        Me.DirCount.BackColor = System.Drawing.Color.Black
        Me.DirCount.Font = New System.Drawing.Font("Copperplate Gothic Light", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirCount.ForeColor = System.Drawing.Color.Red
        Me.DirCount.Location = New System.Drawing.Point(80, 48)
        Me.DirCount.Name = "DirCount"
        Me.DirCount.Size = New System.Drawing.Size(368, 23)
        Me.DirCount.TabIndex = 4
        Me.DirCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Font = New System.Drawing.Font("Copperplate Gothic Light", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(8, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 23)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Folder(s):"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelA
        '
        Me.LabelA.BackColor = System.Drawing.Color.Black
        Me.LabelA.Font = New System.Drawing.Font("Copperplate Gothic Light", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelA.ForeColor = System.Drawing.Color.Red
        Me.LabelA.Location = New System.Drawing.Point(8, 24)
        Me.LabelA.Name = "LabelA"
        Me.LabelA.Size = New System.Drawing.Size(72, 23)
        Me.LabelA.TabIndex = 2
        Me.LabelA.Text = "File(s):"
        Me.LabelA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(0, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(496, 3)
        Me.Label6.TabIndex = 10
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtFiles)
        Me.GroupBox2.Font = New System.Drawing.Font("Copperplate Gothic Light", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2.Location = New System.Drawing.Point(8, 256)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(224, 104)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "File Names"
        '
        'txtFiles
        '
        Me.txtFiles.AcceptsReturn = True
        Me.txtFiles.AutoSize = False
        Me.txtFiles.BackColor = System.Drawing.Color.Black
        Me.txtFiles.Font = New System.Drawing.Font("Copperplate Gothic Light", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFiles.ForeColor = System.Drawing.Color.Red
        Me.txtFiles.Location = New System.Drawing.Point(8, 18)
        Me.txtFiles.MaxLength = 900000
        Me.txtFiles.Multiline = True
        Me.txtFiles.Name = "txtFiles"
        Me.txtFiles.ReadOnly = True
        Me.txtFiles.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFiles.Size = New System.Drawing.Size(208, 78)
        Me.txtFiles.TabIndex = 0
        Me.txtFiles.Text = ""
        Me.txtFiles.WordWrap = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtDirs)
        Me.GroupBox3.Font = New System.Drawing.Font("Copperplate Gothic Light", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox3.Location = New System.Drawing.Point(240, 256)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(224, 104)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Folder Names"
        '
        'txtDirs
        '
        Me.txtDirs.AcceptsReturn = True
        Me.txtDirs.AutoSize = False
        Me.txtDirs.BackColor = System.Drawing.Color.Black
        Me.txtDirs.Font = New System.Drawing.Font("Copperplate Gothic Light", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDirs.ForeColor = System.Drawing.Color.Red
        Me.txtDirs.Location = New System.Drawing.Point(8, 16)
        Me.txtDirs.MaxLength = 900000
        Me.txtDirs.Multiline = True
        Me.txtDirs.Name = "txtDirs"
        Me.txtDirs.ReadOnly = True
        Me.txtDirs.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDirs.Size = New System.Drawing.Size(208, 80)
        Me.txtDirs.TabIndex = 1
        Me.txtDirs.Text = ""
        Me.txtDirs.WordWrap = False
        '
        'ExpFiles
        '
        Me.ExpFiles.ForeColor = System.Drawing.Color.Red
        Me.ExpFiles.Location = New System.Drawing.Point(224, 352)
        Me.ExpFiles.Name = "ExpFiles"
        Me.ExpFiles.Size = New System.Drawing.Size(8, 8)
        Me.ExpFiles.TabIndex = 12
        Me.ExpFiles.Text = "+"
        Me.ExpFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExpDirs
        '
        Me.ExpDirs.ForeColor = System.Drawing.Color.Red
        Me.ExpDirs.Location = New System.Drawing.Point(456, 352)
        Me.ExpDirs.Name = "ExpDirs"
        Me.ExpDirs.Size = New System.Drawing.Size(8, 8)
        Me.ExpDirs.TabIndex = 13
        Me.ExpDirs.Text = "+"
        Me.ExpDirs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Copperplate Gothic Light", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(8, 368)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 24)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Open A File:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtExePath
        '
        Me.txtExePath.BackColor = System.Drawing.Color.White
        Me.txtExePath.ForeColor = System.Drawing.Color.Red
        Me.txtExePath.Location = New System.Drawing.Point(104, 368)
        Me.txtExePath.Name = "txtExePath"
        Me.txtExePath.Size = New System.Drawing.Size(312, 20)
        Me.txtExePath.TabIndex = 15
        Me.txtExePath.Text = ""
        '
        'btnRun
        '
        Me.btnRun.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRun.Font = New System.Drawing.Font("Copperplate Gothic Light", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRun.ForeColor = System.Drawing.Color.Red
        Me.btnRun.Location = New System.Drawing.Point(424, 368)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(40, 20)
        Me.btnRun.TabIndex = 16
        Me.btnRun.Text = "Run"
        '
        'Process
        '
        Me.Process.SynchronizingObject = Me
        '
        'btnFileBrowse
        '
        Me.btnFileBrowse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFileBrowse.Font = New System.Drawing.Font("Copperplate Gothic Light", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFileBrowse.ForeColor = System.Drawing.Color.Red
        Me.btnFileBrowse.Location = New System.Drawing.Point(424, 387)
        Me.btnFileBrowse.Name = "btnFileBrowse"
        Me.btnFileBrowse.Size = New System.Drawing.Size(40, 10)
        Me.btnFileBrowse.TabIndex = 17
        Me.btnFileBrowse.Text = "-------"
        '
        'btnC1
        '
        Me.btnC1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC1.ForeColor = System.Drawing.Color.Red
        Me.btnC1.Location = New System.Drawing.Point(432, 96)
        Me.btnC1.Name = "btnC1"
        Me.btnC1.Size = New System.Drawing.Size(8, 20)
        Me.btnC1.TabIndex = 18
        Me.btnC1.Text = "|"
        '
        'btnC2
        '
        Me.btnC2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC2.ForeColor = System.Drawing.Color.Red
        Me.btnC2.Location = New System.Drawing.Point(416, 368)
        Me.btnC2.Name = "btnC2"
        Me.btnC2.Size = New System.Drawing.Size(8, 20)
        Me.btnC2.TabIndex = 19
        Me.btnC2.Text = "|"
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(472, 400)
        Me.Controls.Add(Me.btnC2)
        Me.Controls.Add(Me.btnC1)
        Me.Controls.Add(Me.btnFileBrowse)
        Me.Controls.Add(Me.btnRun)
        Me.Controls.Add(Me.txtExePath)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ExpDirs)
        Me.Controls.Add(Me.ExpFiles)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnGo)
        Me.Controls.Add(Me.txtDir)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fetch Files"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
