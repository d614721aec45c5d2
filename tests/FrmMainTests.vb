''' <summary>
''' One test a job of the main window: each works in a fresh current folder, where the program
''' writes filelist.txt and dirlist.txt, and clicks as a user does.
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FrmMainTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own random folder under the temp path, so list files from one
    ''' test never reach another; the current directory is process-wide, which is why test
    ''' parallelization is turned off.
    ''' </summary>
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(root)
        ' The program writes filelist.txt and dirlist.txt by relative name, so making root the
        ' current folder keeps those files inside it.
        Directory.SetCurrentDirectory(root)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is copied first because closing a form changes Application.OpenForms while it
        ' is being walked.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        ' Leaves root before deleting it, so the process is no longer inside the folder being
        ' removed.
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(root, True)
    End Sub

    Private Function Start() As frmMain
        ' Assigning to the function name sets the return value while the form is still reachable
        ' for Show.
        Start = New frmMain
        Start.Show()
    End Function

    ''' <summary>Makes a folder under the test's root with the given files and subfolders.</summary>
    Private Function MakeFolder(ByVal name As String, ByVal files As String(), ByVal dirs As String()) As String
        MakeFolder = Path.Combine(root, name)
        For Each d As String In dirs
            Directory.CreateDirectory(Path.Combine(MakeFolder, d))
        Next
        Directory.CreateDirectory(MakeFolder)
        For Each f As String In files
            File.WriteAllText(Path.Combine(MakeFolder, f), "")
        Next
    End Function

    Private Shared Function Sorted(ByVal lines As IEnumerable(Of String)) As String()
        ' Drops empty lines, such as the one a trailing newline leaves, and sorts the rest, so
        ' comparisons don't depend on listing order.
        Return lines.Where(Function(l) l <> "").OrderBy(Function(l) l).ToArray()
    End Function

    ''' <summary>Clicks the button and closes the message box it shows; returns the box's text, or Nothing.</summary>
    Private Function ClickAndCloseBox(ByVal button As Button) As String
        Dim text As String = Nothing
        ' This is a Forms timer with a Tick event. PerformClick doesn't return while a modal box
        ' is open, but the box's message loop still fires Tick, so the handler can read and close
        ' it. If no box appears, text stays Nothing.
        Dim t As New Timer With {.Interval = 20}
        AddHandler t.Tick, Sub()
                               For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) Not TypeOf f Is frmMain).ToList()
                                   ' Mono's MessageBox keeps its text in this field.
                                   text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                   box.Close()
                               Next
                           End Sub
        t.Start()
        button.PerformClick()
        t.Stop()
        Return text
    End Function

    Private Shared Sub ClickLabel(ByVal label As Label)
        ' Label has no PerformClick, so the protected OnClick is invoked through reflection to
        ' raise Click.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(label, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ScanListsOneLevelAndEachScanReplacesTheLast()
        ' inner.txt sits inside sub1, so a one-level scan should count only a.txt and b.txt: 2
        ' files and 2 folders.
        Dim first As String = MakeFolder("first", {"a.txt", "b.txt", Path.Combine("sub1", "inner.txt")}, {"sub1", "sub2"})
        Dim second As String = MakeFolder("second", {"c.txt"}, {})
        Dim main As frmMain = Start()

        main.txtDir.Text = first
        Assert.Null(ClickAndCloseBox(main.btnGo))
        Assert.Equal("2", main.FileCount.Text)
        Assert.Equal("2", main.DirCount.Text)
        Assert.Equal({"a.txt", "b.txt"}, Sorted(main.txtFiles.Lines))
        Assert.Equal({"sub1", "sub2"}, Sorted(main.txtDirs.Lines))
        Assert.Equal({Path.Combine(first, "a.txt"), Path.Combine(first, "b.txt")}, Sorted(File.ReadAllLines("filelist.txt")))
        Assert.Equal({Path.Combine(first, "sub1"), Path.Combine(first, "sub2")}, Sorted(File.ReadAllLines("dirlist.txt")))

        main.txtDir.Text = second
        Assert.Null(ClickAndCloseBox(main.btnGo))
        Assert.Equal("1", main.FileCount.Text)
        Assert.Equal("0", main.DirCount.Text)
        Assert.Equal({"c.txt"}, Sorted(main.txtFiles.Lines))
        Assert.Empty(Sorted(main.txtDirs.Lines))

        ' With the old list deleted and the path cleared, scanning an empty path must show no box
        ' and write no new filelist.txt.
        File.Delete("filelist.txt")
        main.btnC1.PerformClick()
        Assert.Equal("", main.txtDir.Text)
        Assert.Null(ClickAndCloseBox(main.btnGo))
        Assert.False(File.Exists("filelist.txt"))
    End Sub

    <Fact>
    Public Sub FileNamesWindowShowsTheFullPathsOfTheScan()
        Dim main As frmMain = Start()
        main.txtDir.Text = MakeFolder("scan", {"a.txt", "b.txt"}, {})
        main.btnGo.PerformClick()

        ClickLabel(main.ExpFiles)
        ' Single also checks that exactly one files window opened.
        Dim files As frmFiles = Application.OpenForms.OfType(Of frmFiles)().Single()
        Assert.Equal(Sorted(File.ReadAllLines("filelist.txt")), Sorted(files.txtFiles.Lines))
        Assert.Equal(2, Sorted(files.txtFiles.Lines).Length)
    End Sub

    <Fact>
    Public Sub FolderNamesWindowShowsTheFullPathsOfTheScan()
        Dim main As frmMain = Start()
        main.txtDir.Text = MakeFolder("scan", {}, {"sub1", "sub2"})
        main.btnGo.PerformClick()

        ClickLabel(main.ExpDirs)
        Dim dirs As frmDirs = Application.OpenForms.OfType(Of frmDirs)().Single()
        Assert.Equal(Sorted(File.ReadAllLines("dirlist.txt")), Sorted(dirs.txtDirs.Lines))
        Assert.Equal(2, Sorted(dirs.txtDirs.Lines).Length)
    End Sub

    <Fact>
    Public Sub RunOpensTheFileAndAnEmptyPathStartsNothing()
        Dim script As String = Path.Combine(root, "run.sh")
        Dim marker As String = Path.Combine(root, "ran")
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "touch '" & marker & "'" & vbLf)
        ' The script needs execute permission to be started directly.
        System.Diagnostics.Process.Start("chmod", "+x " & script).WaitForExit()
        Dim main As frmMain = Start()

        main.txtExePath.Text = script
        Assert.Null(ClickAndCloseBox(main.btnRun))
        ' The script runs in its own process, so the test polls for the marker for up to 100 × 100
        ' ms = 10 seconds.
        For i As Integer = 1 To 100
            If File.Exists(marker) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(File.Exists(marker))

        main.btnC2.PerformClick()
        Assert.Equal("", main.txtExePath.Text)
        Assert.Null(ClickAndCloseBox(main.btnRun))
    End Sub

    <Fact>
    Public Sub ListsAreDeletedWhenTheMainWindowLoadsAndCloses()
        ' Stale lists written before the window opens must be gone once it has loaded.
        File.WriteAllText("filelist.txt", "old")
        File.WriteAllText("dirlist.txt", "old")
        Dim main As frmMain = Start()
        Assert.False(File.Exists("filelist.txt"))
        Assert.False(File.Exists("dirlist.txt"))

        main.txtDir.Text = MakeFolder("scan", {"a.txt"}, {"sub"})
        main.btnGo.PerformClick()
        Assert.True(File.Exists("filelist.txt"))
        main.Close()
        Assert.False(File.Exists("filelist.txt"))
        Assert.False(File.Exists("dirlist.txt"))
    End Sub

    <Fact>
    Public Sub AFailedScanShowsTheErrorAndTheNextScanWorks()
        Dim scan As String = MakeFolder("scan", {"a.txt"}, {})
        Dim main As frmMain = Start()
        main.txtDir.Text = scan
        main.btnGo.PerformClick()
        ' A folder that doesn't exist makes the scan fail. The box text must start with "Error: ",
        ' and the count and list left by the earlier scan must be cleared.
        main.txtDir.Text = Path.Combine(root, "missing")
        Assert.StartsWith("Error: ", ClickAndCloseBox(main.btnGo))
        Assert.Equal("", main.FileCount.Text)
        Assert.Equal("", main.txtFiles.Text)

        main.txtDir.Text = scan
        ' The same window must scan normally again after the failure.
        Assert.Null(ClickAndCloseBox(main.btnGo))
        Assert.Equal("1", main.FileCount.Text)
    End Sub

End Class
