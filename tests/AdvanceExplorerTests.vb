' Drives the Advance Explorer form (Form2) on a fresh folder from NewFolder, then checks what
' reached the disk: directory listings, the user.DOSATTRIB value written by the attrib command of
' the cmd program on PATH, and the permission bits set by its cacls. OpenAt fills the form from
' advanceexplorerpath and selects the first entry in both lists, so every action below works on
' a.txt and sub. Messages collects the text of each message box the action raised, which is how
' the "Result- " line with the command's output is read.
Imports System.IO
Imports Mono.Unix

<Collection("Program")>
Public Class AdvanceExplorerTests
    ''' <summary>
    ''' Write bits for owner, group and others; attrib +r clears all three, attrib -r gives back
    ''' only the owner's.
    ''' </summary>
    Private Const AnyWrite As FileAccessPermissions = FileAccessPermissions.UserWrite Or FileAccessPermissions.GroupWrite Or FileAccessPermissions.OtherWrite
    ''' <summary>
    ''' Read and write for every class, the bits cacls grants or removes for "everyone" on a file; a
    ''' directory also gets or loses the execute bits.
    ''' </summary>
    Private Const AllReadWrite As FileAccessPermissions = FileAccessPermissions.UserRead Or FileAccessPermissions.GroupRead Or FileAccessPermissions.OtherRead Or AnyWrite

    ' Advance Explorer opened at folder, with a.txt and sub selected.
    Private Shared Function OpenAt(ByVal folder As String) As Data_Hiding.Form2
        ' Forms.Form2 is the shared default instance, so the path is set before Show to list this
        ' test's folder.
        Dim explorer = Forms.Form2
        explorer.advanceexplorerpath = folder
        explorer.Show()
        ' ListBox1 holds files and ListBox2 folders; index 0 is a.txt and sub, the only entries
        ' NewFolder creates.
        explorer.ListBox1.SetSelected(0, True)
        explorer.ListBox2.SetSelected(0, True)
        Return explorer
    End Function

    <Fact>
    Public Sub ListsEntersAndGoesUp()
        Dim folder = NewFolder()
        File.WriteAllText(Path.Combine(folder, "sub", "inner.txt"), "x")
        Dim explorer = OpenAt(folder)
        Assert.Equal({"a.txt"}, explorer.ListBox1.Items.Cast(Of String))
        ' Double-clicking a folder enters it, and the path box joins with a backslash even on
        ' Linux, e.g. folder & "\sub".
        Raise(explorer.ListBox2, "OnDoubleClick")
        Assert.Equal(folder & "\sub", explorer.explorer_textbox1.Text)
        Assert.Equal({"inner.txt"}, explorer.ListBox1.Items.Cast(Of String))
        ' PictureBox5 goes up one level, back to folder and its single subfolder.
        Click(explorer.PictureBox5)
        Assert.Equal(folder, explorer.explorer_textbox1.Text)
        Assert.Equal({"sub"}, explorer.ListBox2.Items.Cast(Of String))

        explorer.explorer_textbox1.Text = Path.Combine(folder, "sub")
        explorer.Button1.PerformClick()
        Assert.Equal({"inner.txt"}, explorer.ListBox1.Items.Cast(Of String))
        ' Button2 shows no message while a path is set; with an empty path box it asks for one.
        Assert.Empty(Messages(Sub() explorer.Button2.PerformClick()))
        explorer.explorer_textbox1.Text = ""
        Assert.Equal({"Please select path to explore"}, Messages(Sub() explorer.Button2.PerformClick()))
        explorer.Close()
    End Sub

    <Fact>
    Public Sub HidesAndShowsSelectedFilesAndFolders()
        Dim folder = NewFolder(), file = Path.Combine(folder, "a.txt"), subfolder = Path.Combine(folder, "sub")
        Dim explorer = OpenAt(folder)
        ' Hiding runs attrib +h +s +r: hidden 2 Or system 4 gives 6, stored as "0x6", and every
        ' write bit is cleared; attrib prints nothing, so the result text between "Result- " and
        ' ":)" is empty.
        Assert.Equal({"Result- :)"}, Messages(Sub() Click(explorer.PictureBox4)))
        Assert.Equal("0x6", DosAttributes(file))
        Assert.Equal(CType(0, FileAccessPermissions), Mode(file) And AnyWrite)
        Messages(Sub() Click(explorer.PictureBox2))
        Assert.Equal("0x6", DosAttributes(subfolder))

        ' PictureBox3 and PictureBox1 undo it for the file and the folder: the attribute value
        ' drops to "0x0" and the owner's write bit comes back.
        Messages(Sub() Click(explorer.PictureBox3))
        Assert.Equal("0x0", DosAttributes(file))
        Assert.True(Mode(file).HasFlag(FileAccessPermissions.UserWrite))
        Messages(Sub() Click(explorer.PictureBox1))
        Assert.Equal("0x0", DosAttributes(subfolder))

        explorer.ListBox1.ClearSelected()
        Assert.Equal({"Please select file to hide"}, Messages(Sub() Click(explorer.PictureBox4)))
        explorer.Close()
    End Sub

    <Fact>
    Public Sub SuperHideAndSuperShowApplyAttributesAndPermissions()
        Dim folder = NewFolder(), file = Path.Combine(folder, "a.txt"), subfolder = Path.Combine(folder, "sub")
        Dim explorer = OpenAt(folder)
        ' The super hide item also runs cacls for everyone, so the result is its "processed file:"
        ' line and the file loses all read and write bits.
        Assert.Equal({"Result- processed file: " & folder & "\a.txt" & vbCrLf & ":)"}, Messages(Sub() explorer.HideToolStripMenuItem.PerformClick()))
        Assert.Equal("0x6", DosAttributes(file))
        Assert.Equal(CType(0, FileAccessPermissions), Mode(file) And AllReadWrite)
        Messages(Sub() explorer.HideFolderToolStripMenuItem.PerformClick())
        Assert.Equal("0x6", DosAttributes(subfolder))
        ' Denying everyone on a directory removes execute too, leaving mode 0; granting later sets
        ' all nine bits.
        Assert.Equal(CType(0, FileAccessPermissions), Mode(subfolder))

        Assert.Equal({"Result- processed file: " & folder & "\a.txt" & vbCrLf & ":)"}, Messages(Sub() explorer.ShowFileToolStripMenuItem.PerformClick()))
        Assert.Equal("0x0", DosAttributes(file))
        Assert.Equal(AllReadWrite, Mode(file) And AllReadWrite)
        Messages(Sub() explorer.ShowFolderToolStripMenuItem1.PerformClick())
        Assert.Equal("0x0", DosAttributes(subfolder))
        Assert.Equal(FileAccessPermissions.AllPermissions, Mode(subfolder))
        explorer.Close()
    End Sub

    <Fact>
    Public Sub PermissionsOnSelectedFilesAndFolders()
        Dim folder = NewFolder(), file = Path.Combine(folder, "a.txt"), subfolder = Path.Combine(folder, "sub")
        Dim explorer = OpenAt(folder)
        ' file_none denies, so cacls clears read and write for every class on a.txt.
        explorer.file_none.Checked = True
        Assert.Equal({"Result- processed file: " & folder & "\a.txt" & vbCrLf & ":)"}, Messages(Sub() Click(explorer.PictureBox6)))
        Assert.Equal(CType(0, FileAccessPermissions), Mode(file) And AllReadWrite)
        explorer.folder_fullc.Checked = True
        ' The running user's name maps to the owner class only, so only the owner's read, write
        ' and execute are checked.
        explorer.fileprmsn_textbox2.Text = Environment.UserName
        Assert.Equal({"Result- processed dir: " & folder & "\sub" & vbCrLf & ":)"}, Messages(Sub() Click(explorer.PictureBox7)))
        Assert.True(Mode(subfolder).HasFlag(FileAccessPermissions.UserReadWriteExecute))

        ' A "|" in the username is refused with a message before any command runs.
        explorer.fileprmsn_textbox1.Text = "every|one"
        Assert.Equal({"Please enter a valid username"}, Messages(Sub() Click(explorer.PictureBox6)))
        explorer.ListBox2.ClearSelected()
        Assert.Equal({"Please select folder"}, Messages(Sub() Click(explorer.PictureBox7)))
        explorer.Close()
    End Sub
End Class
