' Runs the form's data-security tools: arrow and help clicks collapse or restore two split
' containers, tracked by the shared rit and up flags, and label clicks choose which tool panel and
' help text are visible. Browse buttons put quoted paths into text boxes. Image buttons check
' those boxes with IsSafeForCommand and then build an attrib or cacls command line. processhandle
' runs that line in a hidden cmd.exe, whose output is redirected to datahiding.txt in the temp
' folder, and then reads that file back to report the result. The command must write the file
' before processhandle reads it, so validation, command building and reading happen in that order.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Collapses the left panel when rit is 1 (expanded). SplitterDistance is an Integer, so the
    ''' Double quotient is rounded back on assignment: 300 / 4.2 = 71.43 becomes 71, and expanding
    ''' gives 71 * 4.2 = 298.2, which becomes 298. A collapse and expand can therefore drift by a
    ''' few pixels.
    ''' </summary>
    Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles arrowleft.Click
        ' The flag guard stops a second click from shrinking an already collapsed splitter again.
        If rit = 1 Then
            SplitContainer1.SplitterDistance = SplitContainer1.SplitterDistance / 4.2
            rit = 0
            arrowleft.Hide()
            SplitContainer1.Panel1.Hide()
            arrowright.Show()
        End If

    End Sub

    ''' <summary>
    ''' Reverses the collapse by multiplying by the same 4.2 factor and showing Panel1 again. It
    ''' runs only while rit is 0.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles arrowright.Click
        If rit = 0 Then
            SplitContainer1.SplitterDistance = SplitContainer1.SplitterDistance * 4.2
            rit = 1
            arrowright.Hide()
            SplitContainer1.Panel1.Show()
            arrowleft.Show()
        End If

    End Sub

    ''' <summary>
    ''' Shrinks the second splitter to a tenth of its size, for example 305 / 10 = 30.5, which
    ''' rounds to 30. It then swaps the arrows and shows help_Smile as the way back.
    ''' </summary>
    Private Sub PictureBox1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles arrowup.Click
        If up = 1 Then
            SplitContainer2.SplitterDistance = SplitContainer2.SplitterDistance / 10
            up = 0
            arrowup.Hide()
            help_Smile.Show()
            arrowdown.Show()
        End If
    End Sub

    ''' <summary>
    ''' Restores the help area by multiplying by 10 (30 becomes 300). The arrow and smile visibility
    ''' is kept opposite to the collapse handler.
    ''' </summary>
    Private Sub arrowdown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles arrowdown.Click
        If up = 0 Then
            SplitContainer2.SplitterDistance = SplitContainer2.SplitterDistance * 10
            up = 1
            arrowup.Show()
            help_Smile.Hide()
            arrowdown.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Toggles between the same two states as arrowup and arrowdown, with the up flag choosing the
    ''' direction, so both paths keep the flag and the three controls consistent.
    ''' </summary>
    Private Sub Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help.Click
        If up = 1 Then
            SplitContainer2.SplitterDistance = SplitContainer2.SplitterDistance / 10
            up = 0
            arrowup.Hide()
            arrowdown.Show()
            help_Smile.Show()
        Else
            SplitContainer2.SplitterDistance = SplitContainer2.SplitterDistance * 10
            up = 1
            arrowup.Show()
            arrowdown.Hide()
            help_Smile.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Expands without checking up. help_Smile is made visible only in the branches that set up to
    ''' 0, and it is hidden on every expand.
    ''' </summary>
    Private Sub help_Smile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles help_Smile.Click
        SplitContainer2.SplitterDistance = SplitContainer2.SplitterDistance * 10
        up = 1
        arrowup.Show()
        help_Smile.Hide()
        arrowdown.Hide()
    End Sub

    ''' <summary>
    ''' Sends cmd, plus cmd2 unless it is "n", to a hidden shell. The which argument picks two
    ''' things: whether the loading indicator is shown (every mode except multihide, filepr, hide
    ''' and explorer) and which message follows.
    ''' </summary>
    Public Sub processhandle(ByVal cmd As String, ByVal cmd2 As String, ByVal which As String)
        Try
            If which = "multihide" Or which = "filepr" Or which = "hide" Or which = "explorer" Then

            Else
                loading.Show()
            End If

            ' The Using block disposes the process even when the write or the read throws.
            Using p As Process = New Process()


                p.StartInfo.FileName = "cmd.exe"
                ' UseShellExecute must be False for the standard input and output redirection to
                ' work.
                p.StartInfo.UseShellExecute = False
                p.StartInfo.CreateNoWindow = True
                p.StartInfo.RedirectStandardOutput = True
                p.StartInfo.RedirectStandardInput = True
                If Environment.OSVersion.Version.Major >= 6 Then
                    p.StartInfo.Verb = "runas"
                Else

                End If


                p.Start()
                ' The commands are fed through standard input rather than as arguments, so cmd
                ' parses each line, including the > redirection and %temp% expansion.
                p.StandardInput.WriteLine(cmd)
                If cmd2 = "n" Then

                Else
                    p.StandardInput.WriteLine(cmd2)
                End If
                ' Without "exit" the shell would wait for more input and ReadToEnd would never
                ' return.
                p.StandardInput.WriteLine("exit")

                ' Draining the output before WaitForExit keeps a full pipe buffer from stalling
                ' the child process.
                Dim cmdout As String = p.StandardOutput.ReadToEnd()

                p.WaitForExit()
            End Using
            ' Mirrors the check above so the loading indicator is hidden only in the modes that
            ' showed it.
            If which = "multihide" Or which = "filepr" Or which = "hide" Or which = "explorer" Then

            Else
                loading.Hide()
            End If

            ' The stego and hide-style modes read datahiding.txt, which the command itself filled
            ' through its redirect. The temp environment variable gives the same folder that cmd
            ' expanded %temp% to.
            If which = "stego" Then
                Dim temp As String = Environment.GetEnvironmentVariable("temp")
                Dim content As String
                content = My.Computer.FileSystem.ReadAllText(temp + "\datahiding.txt")

                MsgBox((content + System.Convert.ToChar(13) + "Now you can open image with respective programm to see hidden file"))
            ElseIf which = "ads" Then
                MsgBox(("Now move two batch files created there to safe directory or hide them using system hidden." + System.Convert.ToChar(13) + "You cant open hidden file, without running batch file from same folder." + System.Convert.ToChar(13) + " Thank You :)"))
            ElseIf which = "multihide" Or which = "filepr" Or which = "hide" Then
                Dim temp As String = Environment.GetEnvironmentVariable("temp")
                Dim cont As String
                cont = My.Computer.FileSystem.ReadAllText(temp + "\datahiding.txt")
                MsgBox(("Result- " + cont) + ":)")

            End If

        Catch ex As Exception
            ' Every failure, including a missing datahiding.txt, ends here as a message box.
            MessageBox.Show(ex.Message.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Checks whether text can be spliced into a cmd line. In quoted mode it strips one surrounding
    ''' pair of quotes and rejects any remaining quote, %, CR or LF; other metacharacters are
    ''' allowed because they sit inside the quotes. In unquoted mode it also rejects &amp;, |, &lt;,
    ''' &gt; and ^. For example, "C:\a&amp;b.txt" with its quotes passes in quoted mode, while
    ''' a&amp;b fails in unquoted mode.
    ''' </summary>
    Private Function IsSafeForCommand(ByVal value As String, ByVal quoted As Boolean) As Boolean
        Dim inner As String = value
        If quoted Then
            ' Quotes are stripped only when both ends carry one and the length is at least 2, so a
            ' lone quote character stays and is rejected.
            If inner.Length >= 2 AndAlso inner.StartsWith(Chr(34)) AndAlso inner.EndsWith(Chr(34)) Then inner = inner.Substring(1, inner.Length - 2)
            Return inner.IndexOfAny(New Char() {Chr(34), "%"c, Chr(13), Chr(10)}) < 0
        End If
        Return inner.IndexOfAny(New Char() {Chr(34), "&"c, "|"c, "<"c, ">"c, "^"c, "%"c, Chr(13), Chr(10)}) < 0
    End Function

    Private Sub syshide_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles syshide_btn1.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' The quotes keep a path with spaces as one attrib argument, and they match the
            ' quoted=True check used later.
            syshide_textbox1.Text = Chr(34) + OpenFileDialog1.FileName + Chr(34)

        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Left unquoted because this path goes to Form2 and never to cmd.
            syshide_textbox3.Text = FolderBrowserDialog1.SelectedPath

        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            syshide_textbox2.Text = Chr(34) + FolderBrowserDialog1.SelectedPath + Chr(34)

        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Form2.Show()
    End Sub

    Private Sub PictureBox1_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        If syshide_textbox1.Text = "" Then
            MsgBox("Please select file to hide")
        ElseIf Not IsSafeForCommand(syshide_textbox1.Text, True) Then
            MsgBox("The selected path contains characters that are not allowed")
        Else
            ' For example, "C:\my file.txt" produces attrib "C:\my file.txt" +h +r
            ' +s>%temp%\datahiding.txt, which sets the hidden, read-only and system attributes.
            Dim str As String = "attrib " + syshide_textbox1.Text + " +h +r +s>%temp%\datahiding.txt"
            processhandle(str, "n", "hide")
        End If
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        If syshide_textbox2.Text = "" Then
            MsgBox("Please select folder to hide")
        ElseIf Not IsSafeForCommand(syshide_textbox2.Text, True) Then
            MsgBox("The selected path contains characters that are not allowed")
        Else
            ' Works the same as the file case, but uses the quoted folder path from
            ' syshide_textbox2.
            Dim str As String = "attrib " + syshide_textbox2.Text + " +h +r +s>%temp%\datahiding.txt"
            processhandle(str, "n", "hide")
        End If
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        If syshide_textbox3.Text = "" Then
            MsgBox("Please select folder to show files from")
        Else
            Form2.advanceexplorerpath = syshide_textbox3.Text
            Form2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Only the paths are chosen by dialog. The username boxes (fileprmsn_textbox2 and
    ''' fileprmsn_textbox4) are typed by hand.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            fileprmsn_textbox1.Text = Chr(34) + OpenFileDialog1.FileName + Chr(34)

        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            fileprmsn_textbox3.Text = Chr(34) + FolderBrowserDialog1.SelectedPath + Chr(34)

        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Form2.Show()
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        ' The default is N (no access) when neither radio is checked. file_none is tested last, so
        ' it wins if both were ever checked.
        Dim hideshow As String = "N"

        If file_fullc.Checked = True Then
            hideshow = "F"

        End If
        If file_none.Checked = True Then
            hideshow = "N"

        End If



        If fileprmsn_textbox1.Text = "" Or fileprmsn_textbox2.Text = "" Then
            MsgBox("Please select file and enter username")
        ElseIf Not IsSafeForCommand(fileprmsn_textbox1.Text, True) Or Not IsSafeForCommand(fileprmsn_textbox2.Text, False) Then
            MsgBox("The file or username contains characters that are not allowed")
        Else
            ' For example, "D:\x.txt" and user1 with full control give cacls "D:\x.txt" /e /p
            ' user1:F>%temp%\datahiding.txt. Here /e edits the existing ACL and /p replaces that
            ' user's entry.
            Dim str As String = "cacls " + fileprmsn_textbox1.Text + " /e /p " + fileprmsn_textbox2.Text + ":" + hideshow + ">%temp%\datahiding.txt"
            processhandle(str, "n", "filepr")

        End If


    End Sub

    ''' <summary>
    ''' Same as the file version, applied to the quoted folder in fileprmsn_textbox3 and the user in
    ''' fileprmsn_textbox4.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Dim hideshow As String = "N"
        If folder_fullc.Checked = True Then

            hideshow = "F"

        End If
        If folder_none.Checked = True Then
            hideshow = "N"

        End If

        If fileprmsn_textbox3.Text = "" Or fileprmsn_textbox4.Text = "" Then
            MsgBox("Please select folder and enter username")
        ElseIf Not IsSafeForCommand(fileprmsn_textbox3.Text, True) Or Not IsSafeForCommand(fileprmsn_textbox4.Text, False) Then
            MsgBox("The folder or username contains characters that are not allowed")
        Else
            Dim str As String = "cacls " + fileprmsn_textbox3.Text + " /e /p " + fileprmsn_textbox4.Text + ":" + hideshow + ">%temp%\datahiding.txt"
            processhandle(str, "n", "filepr")

        End If

    End Sub

    ''' <summary>
    ''' The active tab label turns black and the others dark slate gray. Exactly one RichText help
    ''' box is visible after each of these four tab handlers.
    ''' </summary>
    Private Sub lable_syshidden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lable_syshidden.Click
        Label_ads.ForeColor = Color.DarkSlateGray
        lable_stegnographi.ForeColor = Color.DarkSlateGray
        Label_filepermsn.ForeColor = Color.DarkSlateGray
        lable_syshidden.ForeColor = Color.Black
        lable_advncexplrr.ForeColor = Color.DarkSlateGray

        datasecurity_main_panel_ADS.Hide()
        datasecurity_main_panel_steagnography.Hide()
        datasecurity_main_panel_filepermission.Hide()
        datasecuriy_main_panel_syshide.Show()
        RichText_ADS.Hide()
        RichText_stegno.Hide()
        RichText_fileprmissions.Hide()
        RichText_syshide.Show()
    End Sub

    ''' <summary>
    ''' Shows the file-permission panel while leaving the syshide panel shown. Each later tab in the
    ''' list shows its own panel plus those of earlier tabs, and only the ADS tab shows all four.
    ''' </summary>
    Private Sub Label_filepermsn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_filepermsn.Click
        Label_ads.ForeColor = Color.DarkSlateGray
        lable_stegnographi.ForeColor = Color.DarkSlateGray
        Label_filepermsn.ForeColor = Color.Black
        lable_syshidden.ForeColor = Color.DarkSlateGray
        lable_advncexplrr.ForeColor = Color.DarkSlateGray
        datasecurity_main_panel_ADS.Hide()
        datasecurity_main_panel_steagnography.Hide()
        datasecurity_main_panel_filepermission.Show()
        datasecuriy_main_panel_syshide.Show()
        RichText_ADS.Hide()
        RichText_stegno.Hide()
        RichText_fileprmissions.Show()
        RichText_syshide.Hide()
    End Sub

    Private Sub lable_stegnographi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lable_stegnographi.Click
        lable_stegnographi.ForeColor = Color.Black
        Label_ads.ForeColor = Color.DarkSlateGray
        Label_filepermsn.ForeColor = Color.DarkSlateGray
        lable_syshidden.ForeColor = Color.DarkSlateGray
        lable_advncexplrr.ForeColor = Color.DarkSlateGray
        datasecurity_main_panel_ADS.Hide()
        datasecurity_main_panel_steagnography.Show()
        datasecurity_main_panel_filepermission.Show()
        datasecuriy_main_panel_syshide.Show()
        RichText_ADS.Hide()
        RichText_stegno.Show()
        RichText_fileprmissions.Hide()
        RichText_syshide.Hide()
    End Sub

    Private Sub Label_ads_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_ads.Click
        Label_ads.ForeColor = Color.Black
        lable_stegnographi.ForeColor = Color.DarkSlateGray
        Label_filepermsn.ForeColor = Color.DarkSlateGray
        lable_syshidden.ForeColor = Color.DarkSlateGray
        lable_advncexplrr.ForeColor = Color.DarkSlateGray
        datasecurity_main_panel_ADS.Show()
        datasecurity_main_panel_steagnography.Show()
        datasecurity_main_panel_filepermission.Show()
        datasecuriy_main_panel_syshide.Show()
        RichText_ADS.Show()
        RichText_stegno.Hide()
        RichText_fileprmissions.Hide()
        RichText_syshide.Hide()
    End Sub

    ''' <summary>
    ''' Only recolors the labels and opens Form2, leaving the panels and help text as they were.
    ''' </summary>
    Private Sub Label2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lable_advncexplrr.Click
        Label_ads.ForeColor = Color.DarkSlateGray
        lable_stegnographi.ForeColor = Color.DarkSlateGray
        Label_filepermsn.ForeColor = Color.DarkSlateGray
        lable_syshidden.ForeColor = Color.DarkSlateGray
        lable_advncexplrr.ForeColor = Color.Black
        Form2.Show()
    End Sub

    Private Sub Label42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label42.Click
        LoginForm1.Show()

    End Sub

    ''' <summary>
    ''' OpenFileDialog2 is shared with Button8, so Title and Filter are reset on every click.
    ''' extension1 takes the extension of the unquoted file name, for example ".jpg" from
    ''' C:\pic.jpg.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        With OpenFileDialog2
            .Title = "Select first file"

            .Filter = " Image files(*.jpg,*.jpeg,*.gif,*.png)|*.gif;*.jpg;*.jpeg;*.png;|Text files (*.txt )|*.txt|All files(*.*)|*.*"

            .InitialDirectory = ""
            If OpenFileDialog2.ShowDialog() = Windows.Forms.DialogResult.OK Then
                stego_textbox1.Text = Chr(34) + OpenFileDialog2.FileName + Chr(34)
                extension1 = Path.GetExtension(OpenFileDialog2.FileName)

            End If
        End With
    End Sub

    ''' <summary>
    ''' Uses the same shared dialog with its own title and filter. No extension is recorded for the
    ''' file being hidden.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        With OpenFileDialog2
            .Title = "Select file to hide"

            .Filter = "Text files (*.txt )|*.txt|Winrar Files(*.rar)|*.rar| All files(*.*)|*.*"

            .InitialDirectory = ""
            If OpenFileDialog2.ShowDialog() = Windows.Forms.DialogResult.OK Then
                stego_textbox2.Text = Chr(34) + OpenFileDialog2.FileName + Chr(34)

            End If
        End With
    End Sub

    ''' <summary>
    ''' The output folder is quoted like the other stego paths for later use on a command line.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            stego_textbox3.Text = Chr(34) + FolderBrowserDialog1.SelectedPath + Chr(34)
        End If
    End Sub
End Class
