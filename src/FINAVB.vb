' Lets the user pick a folder and lock it by appending a class-ID suffix from arr to its name,
' unlock it by cutting the name back at its last dot, or hide and unhide it by switching only its
' Hidden attribute. Buttons and menu items call four worker routines. Each one opens FDIRBROW,
' refuses a fixed list of protected paths, makes the change, plays a sound resource, and starts
' the circular progress animation through putarcbar and the WCPBAR timer. The suffix table and
' status are shared state that the Load handler fills, so every routine relies on the form having
' loaded first.
Imports System.IO
Imports DevComponents
Imports DevComponents.DotNetBar
Public Class FINAVB

    ''' <summary>
    ''' Declaring arr(5) in VB gives six slots, indexes 0 to 5, which match the 0 To 5 loop in
    ''' getstatus.
    ''' </summary>
    Dim arr(5) As String
    Dim usersoni As String = Environ("UserName")
    ''' <summary>
    ''' Built only from the user name on drive C:, and used only in the protected-path checks.
    ''' </summary>
    Dim puser As String = "C:\Users\" & usersoni & "\" & "Desktop"
    ''' <summary>
    ''' Cleared on load and set to arr(0) at the start of each lock or unlock.
    ''' </summary>
    Public status As String
    Private Sub Folder_Load(sender As Object, e As EventArgs) Handles Me.Load
        status = ""
        ' Locking only ever appends arr(0); the other entries are used only by the search in
        ' getstatus.
        arr(0) = ".{2559a1f2-21d7-11d4-bdaf-00c04f60b9f0}"
        arr(1) = ".{21EC2020-3AEA-1069-A2DD-08002B30309D}" 'CONTROL PANEL
        arr(2) = ".{2559a1f4-21d7-11d4-bdaf-00c04f60b9f0}"
        arr(3) = ".{645FF040-5081-101B-9F08-00AA002F954E}" 'RECYCLE BIN
        arr(4) = ".{2559a1f1-21d7-11d4-bdaf-00c04f60b9f0}"
        arr(5) = ".{7007ACC7-3202-11D1-AAD2-00805FC1270E}" 'NETWORK CONNECTION
        My.Computer.Audio.Play(My.Resources.selamat_fix, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Checks each of the six suffixes; if any occurs in stat, stat is cut to start at its last
    ''' dot. When called with status, stat is arr(0), whose only dot is at index 0, so the same
    ''' string comes back.
    ''' </summary>
    Private Function getstatus(ByVal stat As String) As String

        For i As Integer = 0 To 5
            If stat.LastIndexOf(arr(i)) <> -1 Then
                stat = stat.Substring(stat.LastIndexOf("."))
            End If
        Next
        Return stat
    End Function

    Sub berhasillock()
        My.Computer.Audio.Play(My.Resources.Folder_Locked, AudioPlayMode.Background)
    End Sub

    Sub berhasilunlock()
        My.Computer.Audio.Play(My.Resources.Folder_Unlocked, AudioPlayMode.Background)
    End Sub

    Sub berhasilhidden()
        My.Computer.Audio.Play(My.Resources.Folder_Hidden, AudioPlayMode.Background)
    End Sub

    Sub berhasilvisible()
        My.Computer.Audio.Play(My.Resources.Folder_Visible, AudioPlayMode.Background)
    End Sub

    Sub gagal()
        My.Computer.Audio.Play(My.Resources.Please_Try_Again, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Acts as a toggle: a selected path without ".{" is locked by renaming, and one that contains
    ''' it is unlocked. Cancelling the dialog does nothing.
    ''' </summary>
    Sub lockini()
        Try
            If FDIRBROW.ShowDialog = DialogResult.OK Then
                TPATH.Text = FDIRBROW.SelectedPath
                ' The comparisons are exact and case-sensitive, so only these literal paths are
                ' refused; subfolders of them and other spellings are accepted.
                If TPATH.Text = puser Or TPATH.Text = "C:\" Or TPATH.Text = "C:\Program Files" Or TPATH.Text = "C:\Program Files (x86)" Or TPATH.Text = "C:\Windows" Or TPATH.Text = "C:\Windows\System" Or TPATH.Text = "C:\Windows\System32" Then
                    gagal()
                    MsgBox("Are you sure this not 'Desktop' or file system ??" & vbNewLine & "This isn't permitted sorry :(" & vbNewLine & "For security please don't protect 'Desktop' or folder that contains file(s) system." & vbNewLine & "Try to choose another folder, thank you :)", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "- Notice -")
                    Exit Sub
                End If
                status = arr(0)
                Dim fldr = New DirectoryInfo(FDIRBROW.SelectedPath)
                Dim movdes As String
                movdes = fldr.Parent.FullName & fldr.Name
                PBAR.Value = 0
                ' Example: for "D:\Data\Docs" the parent "D:\Data" is not the root, so the folder
                ' is renamed to "D:\Data\Docs" followed by arr(0).
                If FDIRBROW.SelectedPath.LastIndexOf(".{") = -1 Then
                    ' A root's FullName already ends in a backslash, so for "D:\Docs" the parent
                    ' "D:\" is joined directly and gives "D:\Docs" followed by arr(0). Adding
                    ' another backslash would double it.
                    If fldr.Root.FullName.Equals(fldr.Parent.FullName) = False Then
                        fldr.MoveTo(fldr.Parent.FullName & "\" & fldr.Name & status)
                    Else
                        fldr.MoveTo(fldr.Parent.FullName & fldr.Name & status)
                    End If
                    berhasillock() 'keterangan
                    putarcbar()
                    PBAR.Value = 100
                    PSTATUS.Image = My.Resources.lock
                Else
                    status = getstatus(status) 'get status untuk unlock
                    ' Example: "D:\Docs.{...}" is cut at its last dot, which sits just before the
                    ' brace, giving "D:\Docs" as both the new folder name and the text shown in
                    ' TPATH.
                    fldr.MoveTo(FDIRBROW.SelectedPath.Substring(0, FDIRBROW.SelectedPath.LastIndexOf(".")))
                    TPATH.Text = FDIRBROW.SelectedPath.Substring(0, FDIRBROW.SelectedPath.LastIndexOf("."))
                    berhasilunlock() 'keterangan
                    putarcbar()
                    PBAR.Value = 0
                    PSTATUS.Image = My.Resources.unlock
                End If
            End If
        Catch ex As Exception
            ' Any exception from the dialog, DirectoryInfo or MoveTo, such as a target name that
            ' already exists, is shown as its message, and the bars keep whatever value was set
            ' before it.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same toggle as lockini, so the chosen folder's name, not the button pressed,
    ''' decides whether it is locked or unlocked.
    ''' </summary>
    Sub unlockini()


        Try
            If FDIRBROW.ShowDialog = DialogResult.OK Then
                TPATH.Text = FDIRBROW.SelectedPath
                If TPATH.Text = puser Or TPATH.Text = "C:\" Or TPATH.Text = "C:\Program Files" Or TPATH.Text = "C:\Program Files (x86)" Or TPATH.Text = "C:\Windows" Or TPATH.Text = "C:\Windows\System" Or TPATH.Text = "C:\Windows\System32" Then
                    gagal()
                    MsgBox("Are you sure this not 'Desktop' or file system ??" & vbNewLine & "This isn't permitted sorry :(" & vbNewLine & "For security please don't protect 'Desktop' or folder that contains file(s) system." & vbNewLine & "Try to choose another folder, thank you :)", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "- Notice -")
                    Exit Sub
                End If
                status = arr(0)
                Dim fldr = New DirectoryInfo(FDIRBROW.SelectedPath)
                Dim movdes As String
                movdes = fldr.Parent.FullName & fldr.Name
                PBAR.Value = 0
                If FDIRBROW.SelectedPath.LastIndexOf(".{") = -1 Then
                    If fldr.Root.FullName.Equals(fldr.Parent.FullName) = False Then
                        fldr.MoveTo(fldr.Parent.FullName & "\" & fldr.Name & status)
                    Else
                        fldr.MoveTo(fldr.Parent.FullName & fldr.Name & status)
                    End If
                    berhasillock() 'keterangan
                    putarcbar()
                    ' After a lock, TPATH is set back to the name the folder had before it was
                    ' renamed.
                    TPATH.Text = FDIRBROW.SelectedPath
                    PBAR.Value = 100
                    PSTATUS.Image = My.Resources.lock
                Else
                    status = getstatus(status) 'get status untuk unlock
                    fldr.MoveTo(FDIRBROW.SelectedPath.Substring(0, FDIRBROW.SelectedPath.LastIndexOf(".")))
                    TPATH.Text = FDIRBROW.SelectedPath.Substring(0, FDIRBROW.SelectedPath.LastIndexOf("."))
                    berhasilunlock() 'keterangan
                    putarcbar()
                    PBAR.Value = 0
                    PSTATUS.Image = My.Resources.unlock
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub sembunyikan()
        If FDIRBROW.ShowDialog = DialogResult.OK Then
            TPATH.Text = FDIRBROW.SelectedPath
            If TPATH.Text = puser Or TPATH.Text = "C:\" Or TPATH.Text = "C:\Program Files" Or TPATH.Text = "C:\Program Files (x86)" Or TPATH.Text = "C:\Windows" Or TPATH.Text = "C:\Windows\System" Or TPATH.Text = "C:\Windows\System32" Then
                gagal()
                MsgBox("Are you sure this not 'Desktop' or file system ??" & vbNewLine & "This isn't permitted sorry :(" & vbNewLine & "For security please don't (un)/hide 'Desktop' or folder that contains file(s) system." & vbNewLine & "Try to choose another folder, thank you :)", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "- Notice -")
                Exit Sub
            End If
            ' Removes trailing white space from the selected path before the attribute is read.
            Dim pathnya As String = FDIRBROW.SelectedPath.TrimEnd()

            Try
                ' Setting Attributes writes the new flags to the folder straight away, and an
                ' error there is caught below.
                Dim DirShow As New DirectoryInfo(pathnya)
                ' Hidden is added to the existing attributes.
                DirShow.Attributes = DirShow.Attributes Or FileAttributes.Hidden
                berhasilhidden() 'keterangan
                putarcbar()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Sub unsembunyikan()
        If FDIRBROW.ShowDialog = DialogResult.OK Then
            TPATH.Text = FDIRBROW.SelectedPath
            If TPATH.Text = puser Or TPATH.Text = "C:\" Or TPATH.Text = "C:\Program Files" Or TPATH.Text = "C:\Program Files (x86)" Or TPATH.Text = "C:\Windows" Or TPATH.Text = "C:\Windows\System" Or TPATH.Text = "C:\Windows\System32" Then
                gagal()
                MsgBox("Are you sure this not 'Desktop' or file system ??" & vbNewLine & "This isn't permitted sorry :(" & vbNewLine & "For security please don't (un)/hide 'Desktop' or folder that contains file(s) system." & vbNewLine & "Try to choose another folder, thank you :)", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "- Notice -")
                Exit Sub
            End If
            Dim pathnya As String = FDIRBROW.SelectedPath.TrimEnd()

            Try
                Dim DirShow As New DirectoryInfo(pathnya)
                ' Only Hidden is cleared; ReadOnly, System and the others stay.
                DirShow.Attributes = DirShow.Attributes And Not FileAttributes.Hidden
                berhasilvisible() 'keterangan
                putarcbar()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Resets both circular bars and starts the timer. tick is not reset here, so a call made while
    ''' an animation is running carries on from the current count.
    ''' </summary>
    Sub putarcbar()
        CPBAR.Value = 0
        CPBAR2.Value = 0
        WCPBAR.Enabled = True
    End Sub

    Private Sub BTLOCK_Click(sender As Object, e As EventArgs) Handles BTLOCK.Click
        lockini()
    End Sub

    Private Sub BTUNLOCK_Click(sender As Object, e As EventArgs) Handles BTUNLOCK.Click
        unlockini()
    End Sub

    Private Sub LockToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LockToolStripMenuItem.Click
        lockini()
    End Sub

    Private Sub UnlockToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnlockToolStripMenuItem.Click
        unlockini()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem.Click
        Process.Start("http://www.folderhelp.example/")
    End Sub

    Private Sub TPATH_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TPATH.KeyPress
        ' Replaces every typed character, so TPATH only changes when the code sets it from the
        ' folder dialog.
        e.KeyChar = ""
    End Sub

    ''' <summary>
    ''' Ending here stops the whole application, including any other open forms such as FCONTINUE,
    ''' whenever this form is disposed.
    ''' </summary>
    Private Sub FINAVB_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        End
    End Sub

    Private Sub SetPasswordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetPasswordToolStripMenuItem.Click
        ' Show opens FCONTINUE without blocking, so this form stays usable while it is open.
        FCONTINUE.Show()
    End Sub

    Private Sub BTHIDE_Click(sender As Object, e As EventArgs) Handles BTHIDE.Click
        sembunyikan()
    End Sub

    Private Sub BTUNHIDE_Click(sender As Object, e As EventArgs) Handles BTUNHIDE.Click
        unsembunyikan()
    End Sub

    ''' <summary>
    ''' Counts animation steps across ticks; it goes back to 0 only when the timer stops itself.
    ''' </summary>
    Dim tick As Integer

    Private Sub WCPBAR_Tick(sender As Object, e As EventArgs) Handles WCPBAR.Tick
        ' Each tick moves both bars one step, from 0 through 100. On the 102nd tick tick is 101,
        ' so the bars are cleared and the timer turns itself off.
        If tick <= 100 Then
            CPBAR.Value = tick
            CPBAR2.Value = tick
            tick = tick + 1
        Else
            tick = 0
            WCPBAR.Enabled = False
            CPBAR.Value = 0
            CPBAR2.Value = 0
        End If
    End Sub

    Private Sub TMSEMBUNYIKAN_Click(sender As Object, e As EventArgs) Handles TMSEMBUNYIKAN.Click
        sembunyikan()
    End Sub

    Private Sub TMUNSEMBUNYIKAN_Click(sender As Object, e As EventArgs) Handles TMUNSEMBUNYIKAN.Click
        unsembunyikan()
    End Sub
End Class
