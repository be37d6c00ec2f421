''' <summary>
''' Checks the main window (Form1): that it loads its icon, images, help text and section labels,
''' that the arrow and help controls resize its two split containers and toggle their own
''' visibility, and that each section label shows only its own panel and help box. Shown displays
''' the shared form and pumps pending messages before anything is asserted.
''' </summary>
<Collection("Program")>
Public Class MainWindowTests

    Private Shared Function Shown() As Data_Hiding.Form1
        Dim f = Forms.Form1
        f.Show()
        ' DoEvents runs the pending window messages, so load and layout have finished before the
        ' splitter distances are read.
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub StartShowsMainWindowWithItsResources()
        Dim f = Shown()
        Assert.True(f.Visible)
        Assert.NotNull(f.Icon)
        Assert.NotNull(f.PictureBox1.BackgroundImage)
        Assert.NotNull(f.Help.Image)
        Assert.Contains("attributes", f.RichText_syshide.Text)
        Assert.Equal({"Advance Explorer", "System Hidden", "File Permission", "ADS", "Steganography"},
                     {f.lable_advncexplrr.Text, f.lable_syshidden.Text, f.Label_filepermsn.Text, f.Label_ads.Text.Trim(), f.lable_stegnographi.Text})
    End Sub

    <Fact>
    Public Sub SideMenuAndHelpPanelCollapseAndExpand()
        Dim f = Shown()
        ' The side menu's width is recorded so that collapsing and restoring it can be compared;
        ' restoring may land up to 5 pixels away.
        Dim side = f.SplitContainer1.SplitterDistance
        Click(f.arrowleft)
        Assert.True(f.SplitContainer1.SplitterDistance < side)
        Assert.False(f.SplitContainer1.Panel1.Visible)
        Assert.True(f.arrowright.Visible)
        Click(f.arrowright)
        Assert.InRange(f.SplitContainer1.SplitterDistance, side - 5, side + 5)
        Assert.True(f.SplitContainer1.Panel1.Visible)
        Assert.False(f.arrowright.Visible)

        Dim help = f.SplitContainer2.SplitterDistance
        Click(f.arrowup)
        Assert.True(f.SplitContainer2.SplitterDistance < help)
        Assert.True(f.help_Smile.Visible AndAlso f.arrowdown.Visible AndAlso Not f.arrowup.Visible)
        Click(f.arrowdown)
        ' Closing the help panel can stop up to 10 pixels short of where it started, never past
        ' it.
        Assert.InRange(f.SplitContainer2.SplitterDistance, help - 10, help)
        Assert.True(f.arrowup.Visible AndAlso Not f.help_Smile.Visible AndAlso Not f.arrowdown.Visible)

        ' Taken again after the round trip, so the Help checks compare against the restored
        ' distance.
        help = f.SplitContainer2.SplitterDistance
        Click(f.Help)
        Assert.True(f.help_Smile.Visible AndAlso f.SplitContainer2.SplitterDistance < help)
        Click(f.help_Smile)
        Assert.Equal(help, f.SplitContainer2.SplitterDistance)
        Assert.True(f.arrowup.Visible AndAlso Not f.help_Smile.Visible)
        ' Two clicks on Help open and then close the panel, ending where it started.
        Click(f.Help)
        Click(f.Help)
        Assert.Equal(help, f.SplitContainer2.SplitterDistance)
    End Sub

    <Fact>
    Public Sub SectionLabelsShowTheirPanelAndHelpText()
        Dim f = Shown()
        Click(f.lable_syshidden)
        Assert.True(f.datasecuriy_main_panel_syshide.Visible AndAlso f.RichText_syshide.Visible)
        ' Or, unlike OrElse, reads every property, and the check fails if any other panel or help
        ' box is visible.
        Assert.False(f.datasecurity_main_panel_filepermission.Visible Or f.datasecurity_main_panel_steagnography.Visible Or f.datasecurity_main_panel_ADS.Visible Or f.RichText_ADS.Visible)

        Click(f.Label_filepermsn)
        Assert.True(f.datasecurity_main_panel_filepermission.Visible AndAlso f.RichText_fileprmissions.Visible)
        Assert.False(f.datasecurity_main_panel_steagnography.Visible Or f.RichText_syshide.Visible)

        Click(f.lable_stegnographi)
        Assert.True(f.datasecurity_main_panel_steagnography.Visible AndAlso f.RichText_stegno.Visible)
        Assert.False(f.datasecurity_main_panel_ADS.Visible Or f.RichText_fileprmissions.Visible)

        Click(f.Label_ads)
        Assert.True(f.datasecurity_main_panel_ADS.Visible AndAlso f.RichText_ADS.Visible)
        Assert.False(f.RichText_stegno.Visible)
        ' The clicked section label is painted black.
        Assert.Equal(Color.Black, f.Label_ads.ForeColor)

        Click(f.lable_advncexplrr)
        ' The Advance Explorer label opens Form2 instead of a panel; it is closed so the shared
        ' instance is not left open.
        Assert.True(Forms.Form2.Visible)
        Assert.Equal(Color.Black, f.lable_advncexplrr.ForeColor)
        Forms.Form2.Close()
    End Sub
End Class
