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
            Dim filename As New StreamReader("filelist.txt")
            ' Peek is tested only after the first read, so an empty list shows a single blank
            ' line.
            Do
                txtFiles.AppendText(filename.ReadLine & ControlChars.CrLf)
            Loop Until filename.Peek = -1
            filename.Close()
        End If
    End Sub

End Class
