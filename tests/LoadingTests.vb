''' <summary>
''' Opens the form over hand-written record files and checks that startup fills every tab from them,
''' then that saving straight after a load writes config.ini and config.bak back unchanged. The
''' expected counts follow from the files given: category.txt holds three categories, of which the
''' starred Puzzle is hidden, so there are three in total and two available. AutoPlay.txt starts
''' with flag 1 and 7 minutes, followed by two game names. The second test gives no AutoPlay.txt,
''' which must leave AutoPlay off with no games listed.
''' </summary>
Public Class LoadingTests

    <Fact>
    Public Sub StartShowsTheStoredSettingsAndRecords()
        Dim stored() As String = StoredConfig()
        ' Entry 23 names the category that ComboBox16 starts on; Racing is one of the categories
        ' in category.txt below.
        stored(23) = "Racing"
        Using form = Open(stored,
            "myrominfo.txt", RomInfo,
            "category.txt", "Shooter" & vbLf & "10" & vbLf & "8" & vbLf & "*Puzzle" & vbLf & "5" & vbLf & "4" & vbLf & "Racing" & vbLf & "7" & vbLf & "7" & vbLf,
            "favorites.ini", "name=galaga" & vbLf & "Galaga" & vbLf & "galaga" & vbLf & "Namco" & vbLf & "1981" & vbLf,
            "AutoPlay.txt", "1" & vbLf & "7" & vbLf & "pacman" & vbLf & "dkong" & vbLf,
            "Other.txt", "Tools",
            "catpath.ini", "C:\MAME\catver.ini" & vbLf)
            Assert.Equal(7, form.TabControl1.TabPages.Count)
            Assert.Equal("C:\MAME", form.TextBox1.Text)
            Assert.Equal("mame.exe", form.TextBox4.Text)
            Assert.Equal("C:\MP3", form.TextBox26.Text)
            Assert.True(form.Wbox.Enabled)
            Assert.Equal("1280", form.Wbox.Text)
            Assert.Equal("1024", form.Hbox.Text)
            Assert.Equal("Racing", form.ComboBox16.Text)
            Assert.Equal("3 games total", form.Label34.Text)
            Assert.Equal("1 games available in favorites", form.Label35.Text)
            ' galaga is the second game in RomInfo and the only favourite, so node 1 alone is
            ' starred and the count is 1.
            Assert.Equal("*galaga", form.TreeView1.Nodes(1).Text)
            Assert.Equal("3 categories total", form.Label40.Text)
            Assert.Equal("2 categories available in ultrastyle", form.Label41.Text)
            ' Only the names after the flag and minutes entries count, which gives two games.
            Assert.Equal("2 games available for AutoPlay", form.Label51.Text)
            Assert.True(form.CheckBox3.Checked)
            Assert.Equal("7", form.TextBox15.Text)
            Assert.Equal("Tools", form.TextBox28.Text)
            Assert.Equal("C:\MAME\catver.ini", form.TextBox20.Text)
            ' The two text boxes must show readme1st.txt and release.txt from the application
            ' folder exactly as stored.
            Assert.Equal(File.ReadAllText(Path.Combine(Application.StartupPath, "readme1st.txt")), form.TextBox24.Text)
            Assert.Equal(File.ReadAllText(Path.Combine(Application.StartupPath, "release.txt")), form.TextBox27.Text)
            Assert.Equal("Welcome to the Setup Wizard", form.Label8.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartWithoutAutoPlayTxtLeavesAutoPlayOff()
        Using form = Open(StoredConfig(), "myrominfo.txt", RomInfo, "AutoPlay.txt", Nothing)
            Assert.False(form.CheckBox3.Checked)
            Assert.False(form.TextBox15.Enabled)
            Assert.Equal("0 games available for AutoPlay", form.Label51.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveRightAfterLoadingWritesConfigBackLineForLine()
        Dim stored() As String = StoredConfig()
        Using form = Open(stored)
            form.SaveConfig()
        End Using
        ' A round trip through the controls must lose and reorder nothing, in config.ini and in
        ' its backup alike.
        Assert.Equal(stored, Saved("config.ini"))
        Assert.Equal(stored, Saved("config.bak"))

        ' A preset size leaves the custom boxes off, so a save keeps lines 1 and 2.
        stored(0) = "800"
        stored(1) = "600"
        Using form = Open(stored)
            form.SaveConfig()
        End Using
        ' 800 and 600 must come back from the preset, not from the disabled Wbox and Hbox.
        Assert.Equal(stored, Saved("config.ini"))
    End Sub

End Class
