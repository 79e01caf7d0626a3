' Lays out a cfg folder where Application.StartupPath points and opens the settings form on it,
' as the program does, so each test starts from files it wrote itself.
Module Setup

    Public ReadOnly Cfg As String = Path.Combine(Application.StartupPath, "cfg")

    ' A stored config.ini, lines 1 to 70: a custom resolution, a keypad '-' (74) as the first key
    ' and an installed font, so every value comes back as it was stored.
    Public Function StoredConfig() As String()
        Dim font As String = New System.Drawing.Text.InstalledFontCollection().Families(0).Name
        Return {"1280", "1024", "C:\MAME", "mame.exe", "C:\MAME\marquees", "C:\MAME\snap", "C:\MAME\titles",
            "C:\MAME\flyers", "C:\MAME\cabinets", "C:\MAME\cpanel", "C:\MAME\videos", "C:\MP3", font, "14",
            "10", "20", "30", "static", "40", "50", "60", "-skip_disclaimer", "Never", "Filter Wheel", "1", "0",
            "1", "0", "Shutdown Dialog", "74", "208", "203", "205", "57", "56", "42", "3", "29", "44", "1", "45",
            "6", "12", "clockwise", "3", "1", "0", "2", "big", "skin1", "pack1", "1", "0", "1", "0", "1", "0",
            "1", "2", "2", "80", "40", "1", "0", "updni", "ZA", "1", "12", "0", "Custom"}
    End Function

    ' Three five-line myrominfo.txt records; the game lists show the third line.
    Public Const RomInfo As String = "name=pacman" & vbLf & "Pac-Man" & vbLf & "pacman" & vbLf & "Namco" & vbLf & "1980" & vbLf &
        "name=galaga" & vbLf & "Galaga" & vbLf & "galaga" & vbLf & "Namco" & vbLf & "1981" & vbLf &
        "name=dkong" & vbLf & "Donkey Kong" & vbLf & "dkong" & vbLf & "Nintendo" & vbLf & "1981" & vbLf

    ' Writes config.ini, the AutoPlay and other files the start opens, and any further files given
    ' as name and text pairs (Nothing deletes the file), then creates and shows the form.
    Public Function Open(ByVal config() As String, ByVal ParamArray files() As String) As Global.ultraconfig.ultraconfig
        If Directory.Exists(Cfg) Then Directory.Delete(Cfg, True)
        Directory.CreateDirectory(Cfg)
        File.WriteAllLines(Path.Combine(Cfg, "config.ini"), config)
        File.WriteAllText(Path.Combine(Cfg, "AutoPlay.txt"), "0" & vbLf & "5" & vbLf)
        File.WriteAllText(Path.Combine(Cfg, "Other.txt"), "")
        For i As Integer = 0 To files.Length - 1 Step 2
            If files(i + 1) Is Nothing Then File.Delete(Path.Combine(Cfg, files(i))) Else File.WriteAllText(Path.Combine(Cfg, files(i)), files(i + 1))
        Next
        Dim form As New Global.ultraconfig.ultraconfig()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' A user's click on a control that has no PerformClick, such as a check box: OnClick ticks or
    ' clears it and raises Click.
    Public Sub UserClick(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Public Function Saved(ByVal name As String) As String()
        Return File.ReadAllLines(Path.Combine(Cfg, name))
    End Function

End Module
