' A Windows Forms window lists the top-level files and subdirectories of a chosen folder. It shows
' their names in two text boxes with counts, and writes their full paths to filelist.txt and
' dirlist.txt in the working directory. Both list files are deleted on load and on closing, so
' they exist only from a listing until exit. Other buttons open the frmFiles and frmDirs windows,
' launch a chosen executable, and clear the input boxes.
Imports System.IO

Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private verg As Integer = 0

    ''' <summary>
    ''' Removes lists left by an earlier run, so neither file exists before the first listing.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If System.IO.File.Exists("filelist.txt") Then
            System.IO.File.Delete("filelist.txt")
        End If
        If System.IO.File.Exists("dirlist.txt") Then
            System.IO.File.Delete("dirlist.txt")
        End If
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        Try
            If txtDir.Text <> "" Then
                ' Each StreamWriter truncates its file, so every click replaces the previous
                ' listing. Both files are emptied even if enumeration then throws.
                Using fileW As StreamWriter = New StreamWriter("filelist.txt"), dirW As StreamWriter = New StreamWriter("dirlist.txt")
                    txtFiles.Clear()
                    txtDirs.Clear()
                    FileCount.Text = ""
                    DirCount.Text = ""
                    Dim s As String
                    Dim f As String
                    Dim fil As Integer = 0
                    Dim dir As Integer = 0
                    ' GetFiles is not recursive. The boxes show bare names, while the file keeps
                    ' full paths.
                    For Each f In Directory.GetFiles(txtDir.Text)
                        fileW.WriteLine(Path.GetFullPath(f))
                        txtFiles.AppendText(Path.GetFileName(f) & vbNewLine)
                        fil = fil + 1
                    Next
                    ' Closing here flushes the file list before directories are enumerated, so it
                    ' is complete on disk even if the directory pass fails.
                    fileW.Close()
                    For Each s In Directory.GetDirectories(txtDir.Text)
                        dirW.WriteLine(Path.GetFullPath(s))
                        txtDirs.AppendText(Path.GetFileName(s) & vbNewLine)
                        dir = dir + 1
                    Next
                    dirW.Close()
                    ' The integer count is implicitly converted to text, for example three files
                    ' gives "3".
                    FileCount.Text = fil
                    DirCount.Text = dir
                End Using
            End If
        Catch exception As System.Exception
            ' A bad or inaccessible path lands here, and the boxes may already be cleared or
            ' partly filled.
            MessageBox.Show("Error: " & exception.Message)
        End Try
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim DR As DialogResult = DirD.ShowDialog()
        If DR = DialogResult.OK Then
            ' Only fills the path box. Nothing is listed until Go is clicked.
            txtDir.Text = DirD.SelectedPath
        End If
    End Sub

    Private Sub ExpFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpFiles.Click
        Dim frmF As New frmFiles
        frmF.Show()
    End Sub

    Private Sub ExpDirs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpDirs.Click
        Dim frmD As New frmDirs
        frmD.Show()
    End Sub

    ''' <summary>
    ''' It removes both lists so they do not outlive the session.
    ''' </summary>
    Private Sub frmMain_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If System.IO.File.Exists("filelist.txt") Then
            System.IO.File.Delete("filelist.txt")
        End If
        If System.IO.File.Exists("dirlist.txt") Then
            System.IO.File.Delete("dirlist.txt")
        End If
    End Sub

    Private Sub btnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRun.Click
        Try
            If txtExePath.Text <> "" Then
                ' The box text is passed unchanged, and a path that cannot be started raises an
                ' exception shown below.
                System.Diagnostics.Process.Start(txtExePath.Text)
            End If
        Catch exception As System.Exception
            MessageBox.Show("Error: " & exception.Message)
        End Try
    End Sub

    Private Sub btnFileBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileBrowse.Click
        Dim FR As DialogResult = FileD.ShowDialog()
        If FR = DialogResult.OK Then
            txtExePath.Text = FileD.FileName
        End If
    End Sub

    Private Sub btnC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC1.Click
        txtDir.Clear()
    End Sub

    Private Sub btnC2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC2.Click
        txtExePath.Clear()
    End Sub

End Class
