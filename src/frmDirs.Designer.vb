Option Strict On
Option Explicit On 
Partial Class frmDirs
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub 'Dispose

    Friend WithEvents txtDirs As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtDirs = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtDirs
        '
        Me.txtDirs.AcceptsReturn = True
        Me.txtDirs.AutoSize = False
        Me.txtDirs.BackColor = System.Drawing.Color.Black
        Me.txtDirs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDirs.Font = New System.Drawing.Font("Copperplate Gothic Light", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDirs.ForeColor = System.Drawing.Color.Red
        Me.txtDirs.Location = New System.Drawing.Point(0, 0)
        Me.txtDirs.MaxLength = 900000
        Me.txtDirs.Multiline = True
        Me.txtDirs.Name = "txtDirs"
        Me.txtDirs.ReadOnly = True
        Me.txtDirs.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtDirs.Size = New System.Drawing.Size(292, 266)
        Me.txtDirs.TabIndex = 2
        Me.txtDirs.Text = ""
        Me.txtDirs.WordWrap = False
        '
        'frmDirs
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.txtDirs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmDirs"
        Me.Text = "Folder Names"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
