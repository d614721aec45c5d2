' Fills the txtDirs box on form load with the lines of dirlist.txt, looked up relative to the
' current working directory.
Option Strict On
Option Explicit On 
Imports System.IO
Public Class frmDirs

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub 'New

    Private Sub frmDirs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If File.Exists("dirlist.txt") = True Then
            Dim reader As New StreamReader("dirlist.txt")
            ' The end test runs after the first read, so an empty file still appends one blank
            ' line.
            Do
                txtDirs.AppendText(reader.ReadLine & ControlChars.CrLf)
            Loop Until reader.Peek = -1
            reader.Close()
        End If
    End Sub

End Class
