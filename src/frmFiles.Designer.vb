Option Strict On
Option Explicit On 
Partial Class frmFiles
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

    Friend WithEvents txtFiles As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtFiles = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtFiles
        '
        Me.txtFiles.AcceptsReturn = True
        Me.txtFiles.AutoSize = False
        Me.txtFiles.BackColor = System.Drawing.Color.Black
        Me.txtFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFiles.Font = New System.Drawing.Font("Copperplate Gothic Light", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFiles.ForeColor = System.Drawing.Color.Red
        Me.txtFiles.Location = New System.Drawing.Point(0, 0)
        Me.txtFiles.MaxLength = 900000
        Me.txtFiles.Multiline = True
        Me.txtFiles.Name = "txtFiles"
        Me.txtFiles.ReadOnly = True
        Me.txtFiles.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtFiles.Size = New System.Drawing.Size(280, 238)
        Me.txtFiles.TabIndex = 1
        Me.txtFiles.Text = ""
        Me.txtFiles.WordWrap = False
        '
        'frmFiles
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(280, 238)
        Me.Controls.Add(Me.txtFiles)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmFiles"
        Me.Text = "File Names"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
