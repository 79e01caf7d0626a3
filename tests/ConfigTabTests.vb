''' <summary>
''' Drives the settings tab of the form that Open builds from a stored config, and after each change
''' checks what Saved reads back from config.ini. The tests cover which group boxes each ListBox1
''' section shows, the screen size, event sounds, cube style, font, controller keys and the
''' run-at-startup flag. Entries are indexed from zero: entry 68 is the startup flag, 69 the
''' controller name, and 29 to 41 the thirteen key codes.
''' </summary>
Public Class ConfigTabTests

    <Fact>
    Public Sub EachSectionShowsExactlyItsGroups()
        Dim sections As New Dictionary(Of String, String) From {
            {"Paths", "GroupBox2 GroupBox21 GroupBox20 GroupBox11"},
            {"Controls", "GroupBox28 GroupBox8 GroupBox18 GroupBox29 GroupBox9"},
            {"Visual Elements", "GroupBox27 GroupBox1 GroupBox3 GroupBox4 GroupBox10 GroupBox17 GroupBox37 GroupBox5 GroupBox36"},
            {"Sound", "GroupBox13 GroupBox19"},
            {"Show / Hide", "GroupBox22 GroupBox14 GroupBox6 GroupBox25 GroupBox16"},
            {"Startup / Shutdown", "GroupBox15 GroupBox26 GroupBox35"}}
        Using form = Open(StoredConfig())
            ' TabPage1 must be the shown tab, because a group box on a hidden page reports Visible
            ' as False whatever section is picked.
            form.TabControl1.SelectedTab = form.TabPage1
            For Each section In sections
                form.ListBox1.SelectedItem = section.Key
                ' Lets the selection handler finish changing visibility before the boxes are read.
                Application.DoEvents()
                Dim shown As New List(Of String)
                For Each group In form.TabPage1.Controls.OfType(Of GroupBox)()
                    If group.Visible Then shown.Add(group.Name)
                Next
                ' Both sides are sorted, so only which boxes show matters, not their order in the
                ' Controls collection.
                Assert.Equal(section.Value.Split(" "c).OrderBy(Function(n) n), shown.OrderBy(Function(n) n))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ResolutionPresetsAndCustomSizeReachLinesOneAndTwo()
        Using form = Open(StoredConfig())
            form.TabControl1.SelectedTab = form.TabPage1
            form.ListBox1.SelectedItem = "Visual Elements"
            ' The 800x600 preset must write entries 0 and 1 at once and lock the custom width box.
            form.RB2.PerformClick()
            Assert.Equal({"800", "600"}, Saved("config.ini").Take(2))
            Assert.False(form.Wbox.Enabled)

            form.RB4.PerformClick()
            ' With the custom option chosen, typing into Wbox and Hbox alone must save the new
            ' size, with no further action.
            form.Wbox.Text = "1920"
            form.Hbox.Text = "1080"
            Assert.Equal({"1920", "1080"}, Saved("config.ini").Take(2))
        End Using
    End Sub

    <Fact>
    Public Sub EachEventSoundBoxSavesItsLine()
        Using form = Open(StoredConfig())
            Dim boxes() As CheckBox = {form.CheckBox4, form.CheckBox5, form.CheckBox6, form.CheckBox7, form.CheckBox8, form.CheckBox10, form.CheckBox12}
            ' The boxes map in order to entries 51 to 57; for example, for i = 3 CheckBox7 must
            ' flip entry 54.
            For i As Integer = 0 To 6
                ' Reading the entry first keeps the test independent of the stored default: 1 must
                ' become 0, and anything else must become 1.
                Dim before As String = Saved("config.ini")(51 + i)
                UserClick(boxes(i))
                Assert.Equal(If(before = "1", "0", "1"), Saved("config.ini")(51 + i))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CubeStyleSelectionSavesItsNumber()
        Using form = Open(StoredConfig())
            form.ComboBox13.SelectedItem = "Phantom Zone"
            ' The saved value is the style's number, not the item text shown in the list.
            Assert.Equal("4", Saved("config.ini")(47))
        End Using
    End Sub

    <Fact>
    Public Sub FontNameSelectionIsSaved()
        Using form = Open(StoredConfig())
            ' Picking by index rather than by name keeps the test working whatever fonts the
            ' machine has; entry 12 must then hold that exact item.
            form.ComboBox1.SelectedIndex = form.ComboBox1.Items.Count - 1
            Assert.Equal(form.ComboBox1.Items(form.ComboBox1.Items.Count - 1), Saved("config.ini")(12))
        End Using
    End Sub

    <Fact>
    Public Sub RunAtStartupAddsAndRemovesTheRunEntryAndSavesTheFlag()
        ' The Run key is created first so that the later OpenSubKey calls return a key rather than
        ' Nothing on a machine that lacks it.
        Registry.LocalMachine.CreateSubKey("Software\microsoft\windows\currentversion\run").Close()
        Dim stored() As String = StoredConfig()
        ' Setting entry 68 to 1 makes the box start ticked, so the first click is an untick.
        stored(68) = "1"
        Using form = Open(stored)
            ' Stored as on, but with no entry to remove.
            UserClick(form.CheckBox15)
            Assert.Equal("0", Saved("config.ini")(68))

            UserClick(form.CheckBox15)
            Assert.Equal("1", Saved("config.ini")(68))
            Dim run As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\microsoft\windows\currentversion\run")
            ' Ticking must write a value named ultrastyle that holds the executable's path in the
            ' application folder.
            Assert.Equal(Application.StartupPath & "\ultrastyle.exe", run.GetValue("ultrastyle"))
            UserClick(form.CheckBox15)
            ' Unticking again must delete the value, so GetValue returns Nothing.
            Assert.Null(Registry.LocalMachine.OpenSubKey("Software\microsoft\windows\currentversion\run").GetValue("ultrastyle"))
        End Using
    End Sub

    <Fact>
    Public Sub ControllerPresetSetsTheKeysInOneSaveAndCustomUnlocksThem()
        Using form = Open(StoredConfig())
            ' Taken before the preset is chosen, for comparison with config.bak afterwards.
            Dim stored() As String = Saved("config.ini")
            form.ComboBox22.SelectedItem = "HotRod SE"
            Assert.Equal("HotRod SE", Saved("config.ini")(69))
            ' HotRod SE must write thirteen key codes at entries 29 to 41 and lock the key boxes.
            Assert.Equal({"200", "208", "203", "205", "57", "56", "42", "3", "29", "44", "1", "45", "6"}, Saved("config.ini").Skip(29).Take(13))
            ' config.bak must still hold the codes from before the preset, which holds only if all
            ' thirteen keys reach the file in one save rather than in one save per key.
            Assert.Equal(stored.Skip(29).Take(13), Saved("config.bak").Skip(29).Take(13))
            Assert.False(form.ComboBox2.Enabled)

            form.ComboBox22.SelectedItem = "Custom"
            Assert.True(form.ComboBox2.Enabled)
            form.ComboBox2.SelectedItem = "Home"
            ' Home writes code 199 at entry 29, the first key, while the controller name stays
            ' Custom.
            Assert.Equal("199", Saved("config.ini")(29))
            Assert.Equal("Custom", Saved("config.ini")(69))
        End Using
    End Sub

End Class
