' Drives the System Hidden and File Permission sections of the main window with paths typed into
' their text boxes, and checks the effect on disk through the cmd program that NewFolder puts on
' PATH. Hiding is judged by the user.DOSATTRIB value and the write bits, permissions by the read,
' write and execute bits, and failures by the message box text: either the error line the command
' printed, wrapped between "Result- " and ":)", or a refusal from the form before any command
' runs.
Imports System.IO
Imports Mono.Unix

<Collection("Program")>
Public Class SystemHiddenTests
    Private Const AnyWrite As FileAccessPermissions = FileAccessPermissions.UserWrite Or FileAccessPermissions.GroupWrite Or FileAccessPermissions.OtherWrite
    ''' <summary>
    ''' Read and write for owner, group and others, the bits cacls sets or clears for "everyone" on
    ''' a file.
    ''' </summary>
    Private Const AllReadWrite As FileAccessPermissions = FileAccessPermissions.UserRead Or FileAccessPermissions.GroupRead Or FileAccessPermissions.OtherRead Or AnyWrite

    <Fact>
    Public Sub HideFileAndFolderMakesThemReadOnlyHiddenAndSystem()
        Dim folder = NewFolder(), file = Path.Combine(folder, "a.txt"), subfolder = Path.Combine(folder, "sub")
        Dim f = Forms.Form1
        ' An empty path is refused with a message and nothing is run.
        f.syshide_textbox1.Text = ""
        Assert.Equal({"Please select file to hide"}, Messages(Sub() Click(f.PictureBox1)))
        ' The path is quoted as a user would type it; the cmd program strips the quotes before
        ' using it.
        f.syshide_textbox1.Text = """" & file & """"
        Assert.Equal({"Result- :)"}, Messages(Sub() Click(f.PictureBox1)))
        ' Hidden 2 Or system 4 gives 6, written as "0x6"; read-only leaves no write bit for any
        ' class.
        Assert.Equal("0x6", DosAttributes(file))
        Assert.Equal(CType(0, FileAccessPermissions), Mode(file) And AnyWrite)

        f.syshide_textbox2.Text = """" & subfolder & """"
        Assert.Equal({"Result- :)"}, Messages(Sub() Click(f.PictureBox2)))
        Assert.Equal("0x6", DosAttributes(subfolder))
        Assert.Equal(CType(0, FileAccessPermissions), Mode(subfolder) And AnyWrite)

        f.syshide_textbox1.Text = """" & folder & "/gone.txt"""
        ' attrib prints "File not found - " with the path unquoted, and the form still wraps it as
        ' a result.
        Assert.Equal({"Result- File not found - " & folder & "/gone.txt" & vbCrLf & ":)"}, Messages(Sub() Click(f.PictureBox1)))
        f.syshide_textbox2.Text = """" & folder & "%temp%"""
        ' A "%" in the path is refused by the form, so %temp% never reaches the command to be
        ' expanded.
        Assert.Equal({"The selected path contains characters that are not allowed"}, Messages(Sub() Click(f.PictureBox2)))
    End Sub

    <Fact>
    Public Sub ShowFilesFromFolderOpensAdvanceExplorerThere()
        Dim folder = NewFolder()
        Dim f = Forms.Form1
        f.syshide_textbox3.Text = ""
        ' An empty folder box asks for a folder; a filled one opens Advance Explorer listing that
        ' folder.
        Assert.Equal({"Please select folder to show files from"}, Messages(Sub() Click(f.PictureBox3)))
        f.syshide_textbox3.Text = folder
        Click(f.PictureBox3)
        Assert.Equal(folder, Forms.Form2.explorer_textbox1.Text)
        Assert.Equal({"a.txt"}, Forms.Form2.ListBox1.Items.Cast(Of String))
        Assert.Equal({"sub"}, Forms.Form2.ListBox2.Items.Cast(Of String))
        Forms.Form2.Close()
    End Sub

    <Fact>
    Public Sub FileAndFolderPermissionTakeAndGiveBack()
        Dim folder = NewFolder(), file = Path.Combine(folder, "a.txt"), subfolder = Path.Combine(folder, "sub")
        Dim f = Forms.Form1
        f.fileprmsn_textbox1.Text = """" & file & """"
        f.fileprmsn_textbox2.Text = "everyone"
        f.file_none.Checked = True
        ' file_none denies everyone, so the file keeps no read or write bit in any class.
        Assert.Equal({"Result- processed file: " & file & vbCrLf & ":)"}, Messages(Sub() Click(f.PictureBox8)))
        Assert.Equal(CType(0, FileAccessPermissions), Mode(file) And AllReadWrite)
        f.file_fullc.Checked = True
        ' file_fullc grants everyone read and write back.
        Messages(Sub() Click(f.PictureBox8))
        Assert.Equal(AllReadWrite, Mode(file) And AllReadWrite)

        f.fileprmsn_textbox3.Text = """" & subfolder & """"
        f.fileprmsn_textbox4.Text = "everyone"
        f.folder_none.Checked = True
        Assert.Equal({"Result- processed dir: " & subfolder & vbCrLf & ":)"}, Messages(Sub() Click(f.PictureBox7)))
        ' On a directory execute goes too, so denying everyone leaves mode 0 and granting gives
        ' all nine bits.
        Assert.Equal(CType(0, FileAccessPermissions), Mode(subfolder))
        f.folder_fullc.Checked = True
        Messages(Sub() Click(f.PictureBox7))
        Assert.Equal(FileAccessPermissions.AllPermissions, Mode(subfolder))

        f.fileprmsn_textbox4.Text = "nosuchuser"
        ' An unknown user is not mapped: cacls prints its account error, which still arrives as a
        ' result.
        Assert.Equal({"Result- No mapping between account names and security IDs was done." & vbCrLf & ":)"}, Messages(Sub() Click(f.PictureBox7)))
        f.fileprmsn_textbox4.Text = "everyone&del"
        ' "&" in the username is refused by the form before the command runs.
        Assert.Equal({"The folder or username contains characters that are not allowed"}, Messages(Sub() Click(f.PictureBox7)))
        f.fileprmsn_textbox2.Text = ""
        ' An empty username is caught first, with the same message as a missing file.
        Assert.Equal({"Please select file and enter username"}, Messages(Sub() Click(f.PictureBox8)))
    End Sub
End Class
