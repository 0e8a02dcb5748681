''' <summary>
''' Drives the main window's lock, unlock, hide and unhide buttons against a throwaway folder,
''' answering the folder dialog through Choose. It then checks the folder's name and attributes, the
''' progress bar, the status image and any error messages. A final test waits for the ring timer to
''' finish.
''' </summary>
Public Class FINAVBTests
    ''' <summary>
    ''' Suffix that locking appends to the folder name and unlocking removes.
    ''' </summary>
    Private Const Locked As String = ".{2559a1f2-21d7-11d4-bdaf-00c04f60b9f0}"
    ''' <summary>
    ''' A random temp directory per test instance keeps tests apart, and CreateDirectory makes this
    ''' parent too.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName(), "My.Data")
    Private ReadOnly main As alreZo.FINAVB = ShownFINAVB()

    ''' <summary>
    ''' Preselects the path in the folder dialog, whose OK the timer in ClickAnswering then clicks,
    ''' so the button acts on that path.
    ''' </summary>
    Private Function Choose(path As String, button As Button) As List(Of String)
        main.FDIRBROW.SelectedPath = path
        Return ClickAnswering(button)
    End Function

    <Fact>
    Sub OpensWithItsResources()
        Assert.Equal("", main.status)
        Assert.NotNull(main.BTLOCK.Image)
        Assert.NotNull(main.BTHIDE.Image)
    End Sub

    <Fact>
    Sub LockAddsTheSuffix()
        Directory.CreateDirectory(folder)
        Choose(folder, main.BTLOCK)
        Assert.True(Directory.Exists(folder & Locked))
        Assert.False(Directory.Exists(folder))
        Assert.Equal(100, main.PBAR.Value)
        Assert.NotNull(main.PSTATUS.Image)
    End Sub

    <Fact>
    Sub UnlockStripsOnlyTheSuffix()
        Directory.CreateDirectory(folder & Locked)
        Choose(folder & Locked, main.BTUNLOCK)
        Assert.True(Directory.Exists(folder))
        Assert.Equal(0, main.PBAR.Value)
        Assert.Equal(folder, main.TPATH.Text)
    End Sub

    <Fact>
    Sub UnlockOfAPlainFolderLocksIt()
        Directory.CreateDirectory(folder)
        Choose(folder, main.BTUNLOCK)
        Assert.True(Directory.Exists(folder & Locked))
        Assert.Equal(100, main.PBAR.Value)
    End Sub

    <Fact>
    Sub LockOntoAnExistingNameShowsTheErrorAndMovesNothing()
        Directory.CreateDirectory(folder)
        Directory.CreateDirectory(folder & Locked)
        Dim titles = Choose(folder, main.BTLOCK)
        Assert.True(Directory.Exists(folder))
        Assert.Equal(0, main.PBAR.Value)
        Assert.Equal(2, titles.Count) ' the folder dialog, then the error message
    End Sub

    <Fact>
    Sub HideAndUnhideKeepTheOtherAttributesAndShowErrors()
        Dim info = Directory.CreateDirectory(folder)
        For Each button In {main.BTHIDE, main.BTUNHIDE}
            ' Reset on each pass so the check shows that the button kept ReadOnly; the Directory
            ' flag is always reported for a folder.
            info.Attributes = FileAttributes.ReadOnly
            Choose(folder, button)
            info.Refresh()
            Assert.Equal(FileAttributes.Directory Or FileAttributes.ReadOnly, info.Attributes)
            Assert.Equal(2, Choose(folder & "-gone", button).Count) ' the folder dialog, then the error message
        Next
    End Sub

    <Fact>
    Sub SystemFolderIsRefusedWithANotice()
        Dim titles = Choose("C:\Windows", main.BTLOCK)
        Assert.Contains("- Notice -", titles)
        Assert.Equal(0, main.PBAR.Value)
        Assert.Null(main.PSTATUS.Image)
    End Sub

    <Fact>
    Sub RingsRunUpAndStopAtZero()
        Dim peak As Integer
        ' Records the smaller ring value at each tick, so a peak of 100 means both rings were full
        ' at once.
        AddHandler main.WCPBAR.Tick, Sub() peak = Math.Max(peak, Math.Min(main.CPBAR.Value, main.CPBAR2.Value))
        Directory.CreateDirectory(folder)
        Choose(folder, main.BTHIDE)
        ' DoEvents lets the timer tick on this thread, and the 30-second limit turns a stuck timer
        ' into a failed assert.
        Dim limit = Date.Now.AddSeconds(30)
        While main.WCPBAR.Enabled AndAlso Date.Now < limit
            Application.DoEvents()
        End While
        Assert.False(main.WCPBAR.Enabled)
        Assert.Equal(100, peak)
        Assert.Equal(0, main.CPBAR.Value)
        Assert.Equal(0, main.CPBAR2.Value)
    End Sub
End Class
