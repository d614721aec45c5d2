' Fills the txtFiles box on form load with the lines of filelist.txt, looked up relative to the
' current working directory.
Option Strict On
Option Explicit On 
Imports System.IO
Public Class frmFiles

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub 'New

    Private Sub frmFiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If File.Exists("filelist.txt") = True Then
            Dim reader As New StreamReader("filelist.txt")
            ' Peek is checked only after each read, so an empty file still yields one blank line.
            Do
                txtFiles.AppendText(reader.ReadLine & ControlChars.CrLf)
            Loop Until reader.Peek = -1
            reader.Close()
        End If
    End Sub

End Class
