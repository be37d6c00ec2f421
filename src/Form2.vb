''' <summary>
''' A Windows Forms browser that lists one directory's files and subfolders and builds attrib and
''' cacls command lines to hide or show selected entries and to set access for a user. The field
''' advanceexplorerpath holds the current directory. The navigation handlers (form load, the
''' typed-path button, the folder dialog, double-clicking a folder and the up button) update it and
''' the text box, then call exploreme to refill both lists. The action handlers take the selected
''' names from ListBox1 (files) or ListBox2 (folders), join each one to the current path, and pass
''' the finished command strings to Form1.processhandle one item at a time while loading2 is shown.
''' Each attrib and cacls command sends its output to datahiding.txt under %temp%.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Starts at the user's Documents folder. The navigation handlers write this field, and every
    ''' action handler reads it to turn a bare list name back into a full path.
    ''' </summary>
    Public advanceexplorerpath As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
    'global variable for current path
    Sub exploreme(ByVal advanceexplorerpath As String)
        ' The parameter shadows the field, so this method never changes advanceexplorerpath itself
        ' and callers assign the field before calling. If the directory cannot be read, the
        ' message box appears and the lists and text box keep their old contents.
        Try

            Dim di As New IO.DirectoryInfo(advanceexplorerpath)
            ' Both arrays are read before any control is touched, so a missing or denied path
            ' throws here before anything is cleared.
            Dim aryFi As IO.FileInfo() = di.GetFiles()
            Dim aryDi As IO.DirectoryInfo() = di.GetDirectories()

            Dim fi As IO.FileInfo
            Dim di1 As IO.DirectoryInfo
            explorer_textbox1.Text = advanceexplorerpath

            ' Both lists are emptied and refilled with bare names, without the path. This is why
            ' every handler below rebuilds full paths from advanceexplorerpath.
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()
            For Each fi In aryFi
                ListBox1.Items.Add(fi.Name)
            Next fi
            For Each di1 In aryDi
                ListBox2.Items.Add(di1.Name)
            Next di1
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString)
        End Try
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The first listing shows the Documents folder.
        explorer_textbox1.Text = advanceexplorerpath
        exploreme(advanceexplorerpath)
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Dim a As String
        ' A path length of 3 is taken to mean a drive root such as "C:\", which already ends in a
        ' backslash.
        Dim Lencount As Integer = Len(advanceexplorerpath)
        Dim String1 As String = ""
        If ListBox1.SelectedItems.Count = 0 Then
            MsgBox("Please select file to show")
        Else
            ' loading2 stays visible for the whole loop and is hidden only after the last selected
            ' item is sent.
            loading2.Show()
            For i As Integer = 0 To ListBox1.SelectedItems.Count - 1
                a = ListBox1.GetItemText(ListBox1.SelectedItems(i)) ' if 1 or more then 1 item is selected then this is loop which finds on=ne by one
                ' The name is appended directly to a root and joined with a backslash otherwise.
                ' For example, "C:\" and "a.txt" give "C:\a.txt", while "C:\Data" and "a.txt" give
                ' "C:\Data\a.txt". Chr(34) quotes the result so spaces stay in one argument.
                If Lencount = 3 Then
                    String1 = Chr(34) & advanceexplorerpath & a & Chr(34)
                Else
                    String1 = Chr(34) & advanceexplorerpath & "\" & a & Chr(34)
                End If
                ' -h -r -s clears the hidden, read-only and system attributes. The single >
                ' overwrites the log each time. Chr(37) is the percent sign, so the target reads
                ' %temp%\datahiding.txt.
                Dim attribstr As String = "attrib " & String1 & " -h -r -s>" & Chr(37) & "temp" & Chr(37) & "\datahiding.txt"
                ' Only one command is built per item here. The "n" fills the second-command slot
                ' that the menu handlers below use for a cacls string.
                Form1.processhandle(attribstr, "n", "multihide")
            Next
            'this loop remove hide permission
            loading2.Hide()

        End If

    End Sub

    ''' <summary>
    ''' Same as the file show button, but it works on the folders selected in ListBox2.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim b As String
        Dim Lencount As Integer = Len(advanceexplorerpath)
        Dim String1 As String = ""
        If ListBox2.SelectedItems.Count = 0 Then
            MsgBox("Please select folder to show") 'if no item is selected, code ends here
        Else
            loading2.Show()
            For i As Integer = 0 To ListBox2.SelectedItems.Count - 1  '"if 1 or more then 1 item is selected then this is loop which finds on=ne by one"
                b = ListBox2.GetItemText(ListBox2.SelectedItems(i))
                If Lencount = 3 Then
                    String1 = Chr(34) & advanceexplorerpath & b & Chr(34)
                Else
                    String1 = Chr(34) & advanceexplorerpath & "\" & b & Chr(34)
                End If
                Dim attribstr As String = "attrib " & String1 & " -h -r -s>" & Chr(37) & "temp" & Chr(37) & "\datahiding.txt"
                Form1.processhandle(attribstr, "n", "multihide")
            Next 'this loop remove hide permission
            loading2.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Sets the hidden, read-only and system attributes on each selected file, with no change to
    ''' access.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Dim a As String
        Dim Lencount As Integer = Len(advanceexplorerpath)
        Dim String1 As String = ""
        If ListBox1.SelectedItems.Count = 0 Then
            MsgBox("Please select file to hide") 'if no item is selected, code ends here
        Else
            loading2.Show()
            For i As Integer = 0 To ListBox1.SelectedItems.Count - 1
                a = ListBox1.GetItemText(ListBox1.SelectedItems(i)) ' if 1 or more then 1 item is selected then this is loop which finds on=ne by one
                If Lencount = 3 Then
                    String1 = Chr(34) & advanceexplorerpath & a & Chr(34)
                Else
                    String1 = Chr(34) & advanceexplorerpath & "\" & a & Chr(34)
                End If
                ' The +h +r +s flags are the reverse of the -h -r -s in the show buttons.
                Dim attribstr As String = "attrib " & String1 & " +h +r +s>" & Chr(37) & "temp" & Chr(37) & "\datahiding.txt"

                Form1.processhandle(attribstr, "n", "multihide")

            Next 'this loop assign hide permission
            loading2.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Folder counterpart of the file hide button, and it uses ListBox2's selection.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim b As String
        Dim Lencount As Integer = Len(advanceexplorerpath)
        Dim String1 As String = ""
        If ListBox2.SelectedItems.Count = 0 Then
            MsgBox("Please select folder to hide") 'if no item is selected, code ends here
        Else
            loading2.Show()
            For i As Integer = 0 To ListBox2.SelectedItems.Count - 1  '"if 1 or more then 1 item is selected then this is loop which finds on=ne by one"
                b = ListBox2.GetItemText(ListBox2.SelectedItems(i))
                If Lencount = 3 Then
                    String1 = Chr(34) & advanceexplorerpath & b & Chr(34)
                Else
                    String1 = Chr(34) & advanceexplorerpath & "\" & b & Chr(34)
                End If

                Dim attribstr As String = "attrib " & String1 & " +h +r +s>" & Chr(37) & "temp" & Chr(37) & "\datahiding.txt"

                Form1.processhandle(attribstr, "n", "multihide")

            Next 'this loop assign hide permission
            loading2.Hide()
        End If


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The field is assigned before listing, so it holds the typed text even when exploreme
        ' reports an error.
        advanceexplorerpath = explorer_textbox1.Text
        exploreme(advanceexplorerpath)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Borrows the dialog owned by Form1. The path changes only when the user confirms with OK.
        If Form1.FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            explorer_textbox1.Text = Form1.FolderBrowserDialog1.SelectedPath
            advanceexplorerpath = Form1.FolderBrowserDialog1.SelectedPath
            explorer_textbox1.Text = advanceexplorerpath
            exploreme(advanceexplorerpath)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Reads the text box directly rather than the field, so whatever is typed there is opened.
        If explorer_textbox1.Text = "" Then
            MsgBox("Please select path to explore")
        Else
            loading2.Show()
            ' This is the only command in the form with no redirection to the log file.
            Dim str1 As String = "explorer " & Chr(34) & explorer_textbox1.Text & Chr(34)
            Form1.processhandle(str1, "n", "explorer")
            loading2.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Wired to DoubleClick despite its name. ListBox2.Text is the folder name under the pointer,
    ''' and it is joined to the text box path with the same drive-root rule, so "D:\" and "Music"
    ''' give "D:\Music", and "D:\Music" and "Rock" give "D:\Music\Rock".
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.DoubleClick

        If Len(explorer_textbox1.Text) = 3 Then
            advanceexplorerpath = explorer_textbox1.Text + ListBox2.Text
            exploreme(advanceexplorerpath)
        Else
            advanceexplorerpath = explorer_textbox1.Text + "\" + ListBox2.Text
            exploreme(advanceexplorerpath)
        End If
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Dim str1 As String = explorer_textbox1.Text
        Dim str_to_path As String
        ' A path of three characters or fewer is treated as a drive root that has no parent.
        If Len(str1) > 3 Then
            ' Cuts at the last backslash, so "C:\Data\Sub" becomes "C:\Data".
            str_to_path = str1.Substring(0, str1.LastIndexOf("\"))

            ' Cutting "C:\Data" leaves "C:", which is two characters long. The backslash is added
            ' back so that the listing opens the root "C:\" and not the drive's current directory.
            If Len(str_to_path) <= 2 Then
                str_to_path = str_to_path + "\"
                explorer_textbox1.Text = str_to_path
                advanceexplorerpath = str_to_path
                exploreme(advanceexplorerpath)

            Else
                explorer_textbox1.Text = str_to_path
                advanceexplorerpath = str_to_path
                exploreme(advanceexplorerpath)
            End If
        Else
            MsgBox("Please change the drive")
        End If

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        ' N, or no access, is the default. If both checks were true, the later none check would
        ' win.
        Dim fkstr As String = "N"
        If file_fullc.Checked = True Then
            fkstr = "F"
        End If
        If file_none.Checked = True Then
            fkstr = "N"
        End If
        If fileprmsn_textbox1.Text = "" Then
            MsgBox("Please select file and enter username")
        ElseIf fileprmsn_textbox1.Text.IndexOfAny("&|<>^""%".ToCharArray()) >= 0 Then
            MsgBox("Please enter a valid username")
        Else
            ' The path and selection are checked only after the username passes, so the order of
            ' the messages is username first, then selection.
            Dim Lencount As Integer = Len(advanceexplorerpath)
            Dim String1 As String = ""
            If ListBox1.SelectedItems.Count = 0 Then
                MsgBox("Please select file")
            Else
                loading2.Show()
                Dim str As String
                For i As Integer = 0 To ListBox1.SelectedItems.Count - 1
                    str = ListBox1.GetItemText(ListBox1.SelectedItems(i))
                    If Lencount = 3 Then
                        String1 = Chr(34) & advanceexplorerpath & str & Chr(34)
                    Else
                        String1 = Chr(34) & advanceexplorerpath & "\" & str & Chr(34)
                    End If
                    ' /e edits the existing access list instead of replacing it, and /p user:F or
                    ' user:N sets that one user's permission. For example, a root "C:\", the file
                    ' a.txt and user someuser with full control give cacls "C:\a.txt" /e /p
                    ' someuser:F.
                    Dim filepermission As String = "cacls " & String1 & " /e /p " & fileprmsn_textbox1.Text & ":" & fkstr & ">" & Chr(37) & "temp" & Chr(37) & "\datahiding.txt"
                    Form1.processhandle(filepermission, "n", "filepr")
                Next
                loading2.Hide()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Folder version of the permission button. It takes its user from fileprmsn_textbox2, the
    ''' folder radio buttons and ListBox2's selection.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Dim fkstr2 As String = "N"
        If folder_fullc.Checked = True Then
            fkstr2 = "F"
        End If
        If folder_none.Checked = True Then
            fkstr2 = "N"
        End If
        If fileprmsn_textbox2.Text = "" Then
            MsgBox("Please select folder and enter username")
        ElseIf fileprmsn_textbox2.Text.IndexOfAny("&|<>^""%".ToCharArray()) >= 0 Then
            MsgBox("Please enter a valid username")
        Else
            Dim Lencount As Integer = Len(advanceexplorerpath)
            Dim String1 As String = ""

            If ListBox2.SelectedItems.Count = 0 Then
                MsgBox("Please select folder")
            Else
                loading2.Show()
                Dim str2 As String
                For i As Integer = 0 To ListBox2.SelectedItems.Count - 1
                    str2 = ListBox2.GetItemText(ListBox2.SelectedItems(i))
                    If Lencount = 3 Then
                        String1 = Chr(34) & advanceexplorerpath & str2 & Chr(34)
                    Else
                        String1 = Chr(34) & advanceexplorerpath & "\" & str2 & Chr(34)
                    End If
                    ' Built the same way as the file permission command, so the same drive-root
                    ' joining and /e /p user:F or :N form apply.
                    Dim filepermission As String = "cacls " & String1 & " /e /p " & fileprmsn_textbox2.Text & ":" & fkstr2 & ">" & Chr(37) & "temp" & Chr(37) & "\datahiding.txt"
                    Form1.processhandle(filepermission, "n", "filepr")
                Next
                loading2.Hide()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the picture buttons, the menu hide also denies Everyone any access, by passing two
    ''' commands per item.
    ''' </summary>
    Private Sub HideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideToolStripMenuItem.Click
        Dim a As String
        Dim Lencount As Integer = Len(advanceexplorerpath)
        Dim String1 As String = ""
        If ListBox1.SelectedItems.Count = 0 Then
            MsgBox("Please select file to hide") 'if no item is selected, code ends here
        Else
            loading2.Show()
            For i As Integer = 0 To ListBox1.SelectedItems.Count - 1
                a = ListBox1.GetItemText(ListBox1.SelectedItems(i)) ' if 1 or more then 1 item is selected then this is loop which finds on=ne by one
                If Lencount = 3 Then
                    String1 = Chr(34) & advanceexplorerpath & a & Chr(34)
                Else
                    String1 = Chr(34) & advanceexplorerpath & "\" & a & Chr(34)
                End If
                ' The first command overwrites the log with > and the second appends to it with
                ' >>, so after each item the log holds both outputs.
                Dim attribstr As String = "attrib " & String1 & " +h +r +s>" & Chr(37) & "temp" & Chr(37) & "\datahiding.txt"
                Dim aclstr As String = "cacls " & String1 & " /e /p everyone:N>>" & Chr(37) & "temp" & Chr(37) & "\datahiding.txt"
                ' The attributes are set first and access is removed second.
                Form1.processhandle(attribstr, aclstr, "multihide")
            Next 'this loop assign hide permission
            loading2.Hide()
        End If
    End Sub

    ''' <summary>
    ''' This reverses the menu hide in the opposite order. Everyone is first given full control and
    ''' only then are the attributes cleared.
    ''' </summary>
    Private Sub ShowFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowFileToolStripMenuItem.Click
        Dim a As String
        Dim Lencount As Integer = Len(advanceexplorerpath)
        Dim String1 As String = ""
        If ListBox1.SelectedItems.Count = 0 Then
            MsgBox("Please select file to show") 'if no item is selected, code ends here
        Else
            loading2.Show()
            For i As Integer = 0 To ListBox1.SelectedItems.Count - 1
                a = ListBox1.GetItemText(ListBox1.SelectedItems(i)) ' if 1 or more then 1 item is selected then this is loop which finds on=ne by one
                If Lencount = 3 Then
                    String1 = Chr(34) & advanceexplorerpath & a & Chr(34)
                Else
                    String1 = Chr(34) & advanceexplorerpath & "\" & a & Chr(34)
                End If
                ' This command now writes the log with > and the attrib command appends with >>,
                ' matching the order in which they are passed.
                Dim aclstr As String = "cacls " & String1 & " /e /p everyone:F>" & Chr(37) & "temp" & Chr(37) & "\datahiding.txt"
                Dim attribstr As String = "attrib " & String1 & " -h -r -s>>" & Chr(37) & "temp" & Chr(37) & "\datahiding.txt"
                Form1.processhandle(aclstr, attribstr, "multihide")
            Next 'this loop remove hide permission
            loading2.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Folder version of the menu hide, with the same attrib-then-deny order and the same &gt; then
    ''' &gt;&gt; logging.
    ''' </summary>
    Private Sub HideFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideFolderToolStripMenuItem.Click
        Dim b As String
        Dim Lencount As Integer = Len(advanceexplorerpath)
        Dim String1 As String = ""
        If ListBox2.SelectedItems.Count = 0 Then
            MsgBox("Please select folder to hide") 'if no item is selected, code ends here
        Else
            loading2.Show()
            For i As Integer = 0 To ListBox2.SelectedItems.Count - 1  '"if 1 or more then 1 item is selected then this is loop which finds on=ne by one"
                b = ListBox2.GetItemText(ListBox2.SelectedItems(i))
                If Lencount = 3 Then
                    String1 = Chr(34) & advanceexplorerpath & b & Chr(34)
                Else
                    String1 = Chr(34) & advanceexplorerpath & "\" & b & Chr(34)
                End If
                ' Hides the folder itself through its attributes. The cacls on the next line then
                ' denies Everyone access to it.
                Dim attribstr As String = "attrib " & String1 & " +h +r +s>" & Chr(37) & "temp" & Chr(37) & "\datahiding.txt"
                Dim aclstr As String = "cacls " & String1 & " /e /p everyone:N>>" & Chr(37) & "temp" & Chr(37) & "\datahiding.txt"
                Form1.processhandle(attribstr, aclstr, "multihide")
            Next 'this loop assign hide permission
            loading2.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Folder version of the menu show. Full control for Everyone is restored before the attributes
    ''' are cleared, as it is for files.
    ''' </summary>
    Private Sub ShowFolderToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowFolderToolStripMenuItem1.Click
        Dim b As String
        Dim Lencount As Integer = Len(advanceexplorerpath)
        Dim String1 As String = ""
        If ListBox2.SelectedItems.Count = 0 Then
            MsgBox("Please select folder to show") 'if no item is selected, code ends here
        Else
            loading2.Show()
            For i As Integer = 0 To ListBox2.SelectedItems.Count - 1  '"if 1 or more then 1 item is selected then this is loop which finds on=ne by one"
                b = ListBox2.GetItemText(ListBox2.SelectedItems(i))
                If Lencount = 3 Then
                    String1 = Chr(34) & advanceexplorerpath & b & Chr(34)
                Else
                    String1 = Chr(34) & advanceexplorerpath & "\" & b & Chr(34)
                End If
                ' Granting Everyone F here undoes the everyone:N entry added by the menu hide,
                ' since /e edits only that entry.
                Dim aclstr As String = "cacls " & String1 & " /e /p everyone:F>" & Chr(37) & "temp" & Chr(37) & "\datahiding.txt"
                Dim attribstr As String = "attrib " & String1 & " -h -r -s>>" & Chr(37) & "temp" & Chr(37) & "\datahiding.txt"
                Form1.processhandle(aclstr, attribstr, "multihide")
            Next 'this loop remove hide permission
            loading2.Hide()
        End If
    End Sub

End Class
