' The Favorites, Categories, AutoPlay and External EXEs lists. A tick is made as a click makes it
' under Mono: the box changes while another node is still selected.
Public Class ListTests

    <Fact>
    Public Sub TickingGamesMarksAndSavesFavourites()
        ' RomInfo lists pacman, galaga and dkong in that order, as the node texts below confirm.
        Using form = Open(StoredConfig(), "myrominfo.txt", RomInfo)
            form.TabControl1.SelectedTab = form.TabPage2
            form.TreeView1.SelectedNode = form.TreeView1.Nodes(0)
            form.TreeView1.Nodes(2).Checked = True
            ' A ticked game gains a leading star; the other nodes keep their text.
            Assert.Equal({"pacman", "galaga", "*dkong"}, form.TreeView1.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
            Assert.Equal(Drawing.Color.Blue, form.TreeView1.Nodes(2).ForeColor)
            ' Each favourite takes five entries: name= plus the short name, then the full title,
            ' the short name, the maker and the year.
            Assert.Equal({"name=dkong", "Donkey Kong", "dkong", "Nintendo", "1981"}, Saved("favorites.ini"))
            Assert.Equal("1 games available in favorites", form.Label35.Text)

            form.Button15.PerformClick()
            ' Button15 adds every game: three games at five entries each give 15.
            Assert.Equal(15, Saved("favorites.ini").Length)
            Assert.Equal("3 games available in favorites", form.Label35.Text)
            form.Button16.PerformClick()
            Assert.Empty(Saved("favorites.ini"))
            Assert.Equal("0 games available in favorites", form.Label35.Text)

            ' Button12 must expand the tree and Button13 collapse it, judged by the first node.
            form.Button12.PerformClick()
            Assert.True(form.TreeView1.Nodes(0).IsExpanded)
            form.Button13.PerformClick()
            Assert.False(form.TreeView1.Nodes(0).IsExpanded)
        End Using
    End Sub

    <Fact>
    Public Sub UntickingHidesACategoryAndTheArrowsMoveIt()
        ' category.txt holds three entries per category: the name followed by two numbers, which
        ' move with it.
        Using form = Open(StoredConfig(), "category.txt", "Shooter" & vbLf & "10" & vbLf & "8" & vbLf & "Racing" & vbLf & "7" & vbLf & "7" & vbLf)
            form.TabControl1.SelectedTab = form.TabPage2
            ' No category is selected yet: the arrows move nothing.
            form.Button6.PerformClick()
            form.Button7.PerformClick()
            Assert.Equal({"Shooter", "10", "8", "Racing", "7", "7"}, Saved("category.txt"))
            form.TreeView2.SelectedNode = form.TreeView2.Nodes(1)
            ' Unticking hides Shooter by prefixing its name with a star, and Label41 then counts
            ' only the unstarred categories.
            form.TreeView2.Nodes(0).Checked = False
            Assert.Equal({"*Shooter", "10", "8", "Racing", "7", "7"}, Saved("category.txt"))
            Assert.Equal("1 categories available in ultrastyle", form.Label41.Text)

            form.TreeView2.SelectedNode = form.TreeView2.Nodes(0)
            ' Button7 moves the selected category one place later, carrying its two numbers and
            ' its star with it; Button6 moves it back.
            form.Button7.PerformClick()
            Assert.Equal({"Racing", "7", "7", "*Shooter", "10", "8"}, Saved("category.txt"))
            form.Button6.PerformClick()
            Assert.Equal({"*Shooter", "10", "8", "Racing", "7", "7"}, Saved("category.txt"))

            ' Button28 clears every star, so both categories count again.
            form.Button28.PerformClick()
            Assert.Equal({"Shooter", "10", "8", "Racing", "7", "7"}, Saved("category.txt"))
            Assert.Equal("2 categories available in ultrastyle", form.Label41.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TickingGamesAddsThemToAutoPlay()
        Using form = Open(StoredConfig(), "myrominfo.txt", RomInfo)
            form.TabControl1.SelectedTab = form.TabPage3
            form.TreeView3.SelectedNode = form.TreeView3.Nodes(0)
            ' Ticking galaga stars its node and appends its short name after the flag and minutes
            ' entries, which stay 0 and 5.
            form.TreeView3.Nodes(1).Checked = True
            Assert.Equal("*galaga", form.TreeView3.Nodes(1).Text)
            Assert.Equal({"0", "5", "galaga"}, Saved("AutoPlay.txt"))

            ' Button4 adds every game in tree order; Button5 removes them all but keeps the first
            ' two entries.
            form.Button4.PerformClick()
            Assert.Equal({"0", "5", "pacman", "galaga", "dkong"}, Saved("AutoPlay.txt"))
            Assert.Equal("3 games available for AutoPlay", form.Label51.Text)
            form.Button5.PerformClick()
            Assert.Equal({"0", "5"}, Saved("AutoPlay.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub ExternalExesTextIsSavedToOtherTxt()
        Using form = Open(StoredConfig())
            form.TextBox28.Text = "[Tools]"
            ' The box's text becomes the whole of Other.txt in the config folder, with no line
            ' ending added.
            Assert.Equal("[Tools]", File.ReadAllText(Path.Combine(Cfg, "Other.txt")))
        End Using
    End Sub

End Class
