' Fills this settings form's controls from values already held in the class. Dump builds the
' ordered code list myAL, fills thirteen combo boxes, selects each stored value by its position in
' that list, then sets the controller preset and locks those combos unless the preset is "Custom".
' Fillout maps the other stored settings onto radio buttons, check boxes, text boxes and combo
' lists, loads three text files into text boxes and sets the wizard's opening text. DisableCombos
' and EnableCombos switch the same thirteen combos. FillTree1 reads a record file into TreeView1
' and counts the records in tgnum.
Imports System.IO

Partial Public Class ultraconfig
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Builds myAL first and searches it afterwards in the same method. A list position found in
    ''' myAL is used directly as a combo SelectedIndex, so each combo's item at position i must
    ''' correspond to myAL(i).
    ''' </summary>
    Public Sub Dump()
        ' myAL gets 100 entries in this order. "1" to "57" fill indices 0 to 56, "59" to "83" fill
        ' 57 to 81, and the codes from "87" to "220" fill 82 to 99.
        myAL.Add("1")
        myAL.Add("2")
        myAL.Add("3")
        myAL.Add("4")
        myAL.Add("5")
        myAL.Add("6")
        myAL.Add("7")
        myAL.Add("8")
        myAL.Add("9")
        myAL.Add("10")
        myAL.Add("11")
        myAL.Add("12")
        myAL.Add("13")
        myAL.Add("14")
        myAL.Add("15")
        myAL.Add("16")
        myAL.Add("17")
        myAL.Add("18")
        myAL.Add("19")
        myAL.Add("20")
        myAL.Add("21")
        myAL.Add("22")
        myAL.Add("23")
        myAL.Add("24")
        myAL.Add("25")
        myAL.Add("26")
        myAL.Add("27")
        myAL.Add("28")
        myAL.Add("29")
        myAL.Add("30")
        myAL.Add("31")
        myAL.Add("32")
        myAL.Add("33")
        myAL.Add("34")
        myAL.Add("35")
        myAL.Add("36")
        myAL.Add("37")
        myAL.Add("38")
        myAL.Add("39")
        myAL.Add("40")
        myAL.Add("41")
        myAL.Add("42")
        myAL.Add("43")
        myAL.Add("44")
        myAL.Add("45")
        myAL.Add("46")
        myAL.Add("47")
        myAL.Add("48")
        myAL.Add("49")
        myAL.Add("50")
        myAL.Add("51")
        myAL.Add("52")
        myAL.Add("53")
        myAL.Add("54")
        myAL.Add("55")
        myAL.Add("56")
        myAL.Add("57")
        myAL.Add("59")
        myAL.Add("60")
        myAL.Add("61")
        myAL.Add("62")
        myAL.Add("63")
        myAL.Add("64")
        myAL.Add("65")
        myAL.Add("66")
        myAL.Add("67")
        myAL.Add("68")
        myAL.Add("69")
        myAL.Add("70")
        myAL.Add("71")
        myAL.Add("72")
        myAL.Add("73")
        myAL.Add("74")
        myAL.Add("75")
        myAL.Add("76")
        myAL.Add("77")
        myAL.Add("78")
        myAL.Add("79")
        myAL.Add("80")
        myAL.Add("81")
        myAL.Add("82")
        myAL.Add("83")
        myAL.Add("87")
        myAL.Add("88")
        myAL.Add("156")
        myAL.Add("157")
        myAL.Add("181")
        myAL.Add("184")
        myAL.Add("199")
        myAL.Add("200")
        myAL.Add("201")
        myAL.Add("203")
        myAL.Add("205")
        myAL.Add("207")
        myAL.Add("208")
        myAL.Add("209")
        myAL.Add("210")
        myAL.Add("211")
        myAL.Add("219")
        myAL.Add("220")


        Dim i As Integer
        ' These are the same thirteen combos that the loops below select and that DisableCombos
        ' and EnableCombos switch.
        Me.FillComboBox(Me.ComboBox2)
        Me.FillComboBox(Me.ComboBox3)
        Me.FillComboBox(Me.ComboBox4)
        Me.FillComboBox(Me.ComboBox5)
        Me.FillComboBox(Me.ComboBox6)
        Me.FillComboBox(Me.ComboBox7)
        Me.FillComboBox(Me.ComboBox8)
        Me.FillComboBox(Me.ComboBox9)
        Me.FillComboBox(Me.ComboBox10)
        Me.FillComboBox(Me.ComboBox11)
        Me.FillComboBox(Me.ComboBox12)
        Me.FillComboBox(Me.ComboBox20)
        Me.FillComboBox(Me.ComboBox26)


        ' Each loop checks all 100 entries and does not stop at the first match. For example, C2in
        ' = "60" is found at index 58, so ComboBox2.SelectedIndex becomes 58. A value with no
        ' match in myAL leaves the combo's selection as it was.
        For i = 0 To myAL.Count - 1
            If myAL(i) = C2in Then
                ComboBox2.SelectedIndex = i


            End If
        Next
        For i = 0 To myAL.Count - 1
            If myAL(i) = C3in Then
                ComboBox3.SelectedIndex = i

            End If
        Next
        For i = 0 To myAL.Count - 1
            If myAL(i) = C4in Then
                ComboBox4.SelectedIndex = i
            End If
        Next
        For i = 0 To myAL.Count - 1
            If myAL(i) = C5in Then
                ComboBox5.SelectedIndex = i
            End If
        Next
        For i = 0 To myAL.Count - 1
            If myAL(i) = C6in Then
                ComboBox6.SelectedIndex = i
            End If
        Next
        For i = 0 To myAL.Count - 1
            If myAL(i) = C7in Then
                ComboBox7.SelectedIndex = i
            End If
        Next
        For i = 0 To myAL.Count - 1
            If myAL(i) = C8in Then
                ComboBox8.SelectedIndex = i

            End If
        Next
        For i = 0 To myAL.Count - 1
            If myAL(i) = C9in Then
                ComboBox9.SelectedIndex = i

            End If
        Next
        For i = 0 To myAL.Count - 1
            If myAL(i) = C10in Then
                ComboBox10.SelectedIndex = i

            End If
        Next
        For i = 0 To myAL.Count - 1
            If myAL(i) = C11in Then
                ComboBox11.SelectedIndex = i

            End If
        Next
        For i = 0 To myAL.Count - 1
            If myAL(i) = C12in Then
                ComboBox12.SelectedIndex = i


            End If
        Next

        For i = 0 To myAL.Count - 1
            If myAL(i) = C20in Then
                ComboBox20.SelectedIndex = i


            End If
        Next
        For i = 0 To myAL.Count - 1
            If myAL(i) = C26in Then
                ComboBox26.SelectedIndex = i


            End If
        Next
        ' Controller presets. Setting ComboBox22.Text to the stored Controller value picks the
        ' matching entry.
        Me.ComboBox22.Items.Add("Default")
        Me.ComboBox22.Items.Add("HotRod Classic")
        Me.ComboBox22.Items.Add("HotRod SE")
        Me.ComboBox22.Items.Add("SlikStik")
        Me.ComboBox22.Items.Add("X-Arcade")
        Me.ComboBox22.Items.Add("Custom")
        Me.ComboBox22.Text = Controller
        ' Only the "Custom" preset leaves the thirteen combos editable. Any other value, including
        ' an empty one, greys them out through DisableCombos. Dump never calls EnableCombos, so in
        ' the "Custom" case the combos keep whatever enabled state they already had.
        If Controller = "Custom" Then
        Else
            DisableCombos()
        End If

    End Sub
    ''' <summary>
    ''' Maps each stored setting to its control. Most Select Case blocks have no branch for unknown
    ''' values, so an unrecognised value leaves that control unset rather than raising an error. The
    ''' file reads near the end have no handler, so a missing file stops the method there.
    ''' </summary>
    Public Sub Fillout()
        ' Only checked for existence further down, to decide whether the Favorites start option
        ' can be chosen.
        Dim favfold As New System.IO.FileInfo(Application.StartupPath & "\cfg\favorites.ini")

        ' The key is built as text, so only these three exact strings pick a preset. For example,
        ' ResW 1280 and ResH 1024 give "1280x1024", which falls to RB4 and copies both numbers
        ' into the custom boxes.
        Select Case ResW & "x" & ResH
            Case "640x480"
                Me.RB1.Select()
            Case "800x600"
                Me.RB2.Select()
            Case "1024x768"
                Me.RB3.Select()
            Case Else
                Me.RB4.Select()
                ' The width and height boxes are enabled only in this custom branch. The preset
                ' branches leave their enabled state unchanged.
                Me.Wbox.Enabled = True
                Me.Hbox.Enabled = True
                Me.Wbox.Text = ResW
                Me.Hbox.Text = ResH
        End Select
        Me.ComboBox21.Items.Add("Always")
        Me.ComboBox21.Items.Add("Yes for MAME, No for EXEs")
        Me.ComboBox21.Items.Add("Never")
        Me.TextBox1.Text = Trim(MamePath)
        Me.TextBox9.Text = Trim(SnapPath)
        Me.TextBox4.Text = Trim(MameExe)
        Me.TextBox3.Text = Trim(MarqueePath)
        Me.TextBox16.Text = Trim(TitlePath)
        Me.TextBox17.Text = Trim(FlyerPath)
        Me.TextBox18.Text = Trim(CabPath)
        Me.TextBox19.Text = Trim(CPanelPath)
        Me.TextBox21.Text = Trim(CLP)
        Me.TextBox25.Text = Trim(VidPath)
        Me.TextBox26.Text = Trim(MP3Path)
        Me.TextBox8.Text = Fontsize
        Me.Label71.Text = FontR
        Me.Label72.Text = FontG
        Me.Label73.Text = FontB
        ' Color.FromArgb throws ArgumentException unless each component is between 0 and 255.
        PictureBox1.BackColor = Color.FromArgb(FontR, FontG, FontB)
        ' A value other than "random" or "static" leaves both buttons unchecked.
        Select Case MBC
            Case "random"
                Me.RadioButton11.Checked = True
            Case "static"
                Me.RadioButton12.Checked = True
            Case Else
        End Select
        Me.Label74.Text = MR
        Me.Label75.Text = MG
        Me.Label76.Text = MB
        ' The label texts are converted back to integers for FromArgb, so they must hold whole
        ' numbers from 0 to 255.
        Me.PictureBox5.BackColor = Color.FromArgb(Label74.Text, Label75.Text, Label76.Text)
        ' Any WheelDirection value other than "AZ" or "ZA" leaves both direction buttons unchecked.
        Select Case WheelDirection
            Case "AZ"
                Me.RadioButton9.Checked = True
            Case "ZA"
                Me.RadioButton10.Checked = True
            Case Else
        End Select
        ' Each case copies the same text into the combo, so only these three exact strings are
        ' shown. Anything else leaves ComboBox21 blank.
        Select Case AOT
            Case "Always"
                Me.ComboBox21.Text = "Always"
            Case "Yes for MAME, No for EXEs"
                Me.ComboBox21.Text = "Yes for MAME, No for EXEs"
            Case "Never"
                Me.ComboBox21.Text = "Never"
            Case Else
        End Select
        Me.ComboBox17.Items.Add("Small - 17/19 Marquees")
        Me.ComboBox17.Items.Add("Medium - 13/15 Marquees")
        Me.ComboBox17.Items.Add("Large - 11/13 Marquees")
        ' Zoom 1 to 3 maps to the three items added just above. Any other number leaves the combo
        ' blank.
        Select Case Zoom
            Case 1
                Me.ComboBox17.Text = "Small - 17/19 Marquees"
            Case 2
                Me.ComboBox17.Text = "Medium - 13/15 Marquees"
            Case 3
                Me.ComboBox17.Text = "Large - 11/13 Marquees"
        End Select
        Me.ComboBox14.Items.Add("Upright")
        Me.ComboBox14.Items.Add("Cocktail - Clockwise")
        Me.ComboBox14.Items.Add("Cocktail - CounterClockwise")
        ' Stored values are lowercase keys that map to the display text. Matching is exact, so
        ' "Upright" with a capital letter selects nothing.
        Select Case ACMode
            Case "upright"
                Me.ComboBox14.Text = "Upright"
            Case "clockwise"
                Me.ComboBox14.Text = "Cocktail - Clockwise"
            Case "counterclockwise"
                Me.ComboBox14.Text = "Cocktail - CounterClockwise"
            Case Else
        End Select
        ' These checks only ever set a box and never clear one. For any value other than "1", the
        ' box keeps its current state.
        If CubeSpin = "1" Then
            Me.CheckBox1.Checked = True
        End If
        If ShowGameX = "1" Then
            Me.CheckBox2.Checked = True
        End If
        If ShowClock = "1" Then
            Me.CheckBox16.Checked = True
        End If
        If ShowCBinfo = "1" Then
            Me.CheckBox17.Checked = True
        End If

        ' The scroll step is shown in the edit box and echoed in both arrow labels below.
        Me.TextBox7.Text = ScrollStep

        ' Both arrow labels echo the scroll step, e.g. ScrollStep 10 gives "Up 10 Games".
        Me.Label23.Text = "Up " & ScrollStep.ToString & " Games"
        Me.Label22.Text = "Down " & ScrollStep.ToString & " Games"

        Me.ComboBox13.Items.Add("Standard Cube")
        Me.ComboBox13.Items.Add("Rounded Cube")
        Me.ComboBox13.Items.Add("Oblong Cylinder")
        Me.ComboBox13.Items.Add("Phantom Zone")

        ' CubeStyle 1 to 4 picks one of the four styles in the order they were added. Other values
        ' leave the combo blank.
        Select Case CubeStyle
            Case 1
                Me.ComboBox13.Text = "Standard Cube"
            Case 2
                Me.ComboBox13.Text = "Rounded Cube"
            Case 3
                Me.ComboBox13.Text = "Oblong Cylinder"
            Case 4
                Me.ComboBox13.Text = "Phantom Zone"
        End Select

        Me.ComboBox15.Items.Add("Small")
        Me.ComboBox15.Items.Add("Big")
        Select Case CubeSize
            Case "small"
                Me.ComboBox15.Text = "Small"
            Case "big"
                Me.ComboBox15.Text = "Big"
        End Select
        Me.TextBox13.Text = SkinFolder
        Me.TextBox14.Text = PackFolder

        ' Each of these seven flags checks its own box only when it equals "1".
        If s1 = "1" Then
            Me.CheckBox4.Checked = True
        End If
        If s2 = "1" Then
            Me.CheckBox5.Checked = True
        End If
        If s3 = "1" Then
            Me.CheckBox6.Checked = True
        End If
        If s4 = "1" Then
            Me.CheckBox7.Checked = True
        End If
        If s5 = "1" Then
            Me.CheckBox8.Checked = True
        End If
        If s6 = "1" Then
            Me.CheckBox10.Checked = True
        End If
        If s7 = "1" Then
            Me.CheckBox12.Checked = True
        End If

        Me.TextBox21.Text = CLP


        Me.ComboBox18.Items.Add("Rounded")
        Me.ComboBox18.Items.Add("Rounded Outline")
        Me.ComboBox18.Items.Add("Plank")

        ' MStyle 1 to 3 follows the order of the items just added.
        Select Case MStyle
            Case 1
                Me.ComboBox18.Text = "Rounded"
            Case 2
                Me.ComboBox18.Text = "Rounded Outline"
            Case 3
                Me.ComboBox18.Text = "Plank"
        End Select

        Me.ComboBox19.Items.Add("Trackball: Up & Down")
        Me.ComboBox19.Items.Add("Spinner: Left & Right")
        ' MMode 1 selects the trackball item and 2 the spinner item. Other values select neither.
        Select Case MMode
            Case 1
                Me.ComboBox19.Text = "Trackball: Up & Down"
            Case 2
                Me.ComboBox19.Text = "Spinner: Left & Right"
        End Select
        Me.TextBox22.Text = EventVol
        Me.TextBox23.Text = MP3Vol

        If StartUp = "1" Then
            Me.CheckBox15.Checked = True
        End If

        Me.ComboBox23.Items.Add("Up/Down X# of Games")
        Me.ComboBox23.Items.Add("Up/Down a Letter")

        ' The "i" suffix picks the same list entry as its plain form and also checks CheckBox18.
        ' For example, "updni" shows "Up/Down a Letter" with CheckBox18 checked, while "updn"
        ' leaves CheckBox18 as it was.
        Select Case MButtons
            Case "xnumg"
                Me.ComboBox23.Text = "Up/Down X# of Games"
            Case "xnumgi"
                Me.ComboBox23.Text = "Up/Down X# of Games"
                Me.CheckBox18.Checked = True
            Case "updn"
                Me.ComboBox23.Text = "Up/Down a Letter"
            Case "updni"
                Me.ComboBox23.Text = "Up/Down a Letter"
                Me.CheckBox18.Checked = True
        End Select

        Me.TextBox20.Text = CatPath

        ' The Favorites option can be picked only when cfg\favorites.ini exists. This runs before
        ' StartMeUp is applied, so a stored "Favorites" value still checks RadioButton2 even when
        ' it has just been disabled.
        If favfold.Exists Then
            Me.RadioButton2.Enabled = True
        Else
            Me.RadioButton2.Enabled = False
        End If
        ' The four fixed start modes disable ComboBox16. Any other value is treated as an entry
        ' for ComboBox16: RadioButton4 is checked and ComboBox16's enabled state is left
        ' unchanged.
        Select Case StartMeUp
            Case "All Games"
                Me.RadioButton1.Checked = True
                Me.ComboBox16.Enabled = False
            Case "Favorites"
                Me.RadioButton2.Checked = True
                Me.ComboBox16.Enabled = False
            Case "Last Game"
                Me.RadioButton5.Checked = True
                Me.ComboBox16.Enabled = False
            Case "Filter Wheel"
                Me.RadioButton3.Checked = True
                Me.ComboBox16.Enabled = False
            Case Else
                Me.RadioButton4.Checked = True
                Me.ComboBox16.Text = StartMeUp
        End Select
        If Clones = "1" Then Me.CheckBox11.Checked = True
        If AllowAddFav = "1" Then Me.CheckBox13.Checked = True
        If AllowRemFav = "1" Then Me.CheckBox19.Checked = True

        If Other = "1" Then Me.CheckBox14.Checked = True

        ' The speed slider is usable only when rotation is on. Its value is still loaded below
        ' either way.
        If Rotate = "1" Then
            Me.CheckBox9.Checked = True
        Else
            Me.TrackBar1.Enabled = False
        End If

        ' TrackBar.Value throws ArgumentOutOfRangeException if speed lies outside the slider's
        ' Minimum to Maximum range.
        Me.TrackBar1.Value = speed
        Me.Label80.Text = TrackBar1.Value


        Me.ComboBox25.Items.Add("Shutdown Dialog")
        Me.ComboBox25.Items.Add("Shutdown Immediately")
        Me.ComboBox25.Items.Add("Exit ultrastyle")
        ' ShutDown is shown as stored. A value that is not one of the three items still becomes
        ' the combo's text only if the combo's style allows free text.
        Me.ComboBox25.Text = ShutDown

        ' FileMode.Open throws if the file is missing. There is no handler, so Other.txt,
        ' readme1st.txt and release.txt must all exist, or the wizard text below is never set.
        Dim myotherdoc As String = Application.StartupPath & "\cfg\Other.txt"
        ' FileShare.Read lets other readers keep the file open while it is read here.
        Dim myotherStream As New FileStream(myotherdoc, FileMode.Open, FileAccess.Read, FileShare.Read)
        Dim myotherread As New StreamReader(myotherStream)
        TextBox28.Text = myotherread.ReadToEnd
        myotherread.Close()
        myotherStream.Close()

        Dim myreadmedoc As String = Application.StartupPath & "\readme1st.txt"
        Dim myreadmestream As New FileStream(myreadmedoc, FileMode.Open, FileAccess.Read, FileShare.Read)
        Dim myreadmeread As New StreamReader(myreadmestream)
        TextBox24.Text = myreadmeread.ReadToEnd
        myreadmeread.Close()
        myreadmestream.Close()

        Dim myreleasedoc As String = Application.StartupPath & "\release.txt"
        Dim myreleasestream As New FileStream(myreleasedoc, FileMode.Open, FileAccess.Read, FileShare.Read)
        Dim myreleaseread As New StreamReader(myreleasestream)
        TextBox27.Text = myreleaseread.ReadToEnd
        myreleaseread.Close()
        myreleasestream.Close()

        'end of setup tab and info on first tab below
        Me.Label8.Text = "Welcome to the Setup Wizard"
        Me.Label65.Text = "This Wizard will guide you though the required steps to create the support files for ultrastyle. There are 4 main steps. The first step uses the MAME executable to generate files that give information on all of your ROMs. Step two will use the files from the first step to create the main support files for ultrastyle. Step three is optional. The last step is to set your personal preferences using the rest of the tabs. Choose 'New Setup' if this is the first time your setting up ultrastyle. Choose 'Added ROMs' if you have added new ROMs. Choose 'New version of MAME' if you have installed and configured a new version of MAME/M32."

        Me.ComboBox24.Items.Add("Version .84 or Newer")
        Me.ComboBox24.Items.Add("Version .83 or Older")
        ' The newer-version entry is the default choice, and NEX is set to 2 along with it.
        Me.ComboBox24.Text = "Version .84 or Newer"
        NEX = 2

    End Sub
    ''' <summary>
    ''' Sets each of the thirteen preset combos to a white background and then disables it.
    ''' </summary>
    Public Sub DisableCombos()
        Me.ComboBox2.BackColor = Color.White
        Me.ComboBox3.BackColor = Color.White
        Me.ComboBox4.BackColor = Color.White
        Me.ComboBox5.BackColor = Color.White
        Me.ComboBox7.BackColor = Color.White
        Me.ComboBox6.BackColor = Color.White
        Me.ComboBox8.BackColor = Color.White
        Me.ComboBox9.BackColor = Color.White
        Me.ComboBox11.BackColor = Color.White
        Me.ComboBox20.BackColor = Color.White
        Me.ComboBox10.BackColor = Color.White
        Me.ComboBox12.BackColor = Color.White
        Me.ComboBox26.BackColor = Color.White
        Me.ComboBox2.Enabled = False
        Me.ComboBox3.Enabled = False
        Me.ComboBox4.Enabled = False
        Me.ComboBox5.Enabled = False
        Me.ComboBox7.Enabled = False
        Me.ComboBox6.Enabled = False
        Me.ComboBox8.Enabled = False
        Me.ComboBox9.Enabled = False
        Me.ComboBox11.Enabled = False
        Me.ComboBox20.Enabled = False
        Me.ComboBox10.Enabled = False
        Me.ComboBox12.Enabled = False
        Me.ComboBox26.Enabled = False
    End Sub
    ''' <summary>
    ''' Re-enables the same thirteen combos. It does not touch BackColor, so the white set by
    ''' DisableCombos stays.
    ''' </summary>
    Public Sub EnableCombos()
        Me.ComboBox2.Enabled = True
        Me.ComboBox3.Enabled = True
        Me.ComboBox4.Enabled = True
        Me.ComboBox5.Enabled = True
        Me.ComboBox7.Enabled = True
        Me.ComboBox6.Enabled = True
        Me.ComboBox8.Enabled = True
        Me.ComboBox9.Enabled = True
        Me.ComboBox11.Enabled = True
        Me.ComboBox20.Enabled = True
        Me.ComboBox10.Enabled = True
        Me.ComboBox12.Enabled = True
        Me.ComboBox26.Enabled = True
    End Sub
    ''' <summary>
    ''' Loads cfg\myrominfo.txt into TreeView1, adding one top-level node per record, labelled with
    ''' the rom line and holding the other four fields as children. It counts the records in tgnum.
    ''' </summary>
    Public Sub FillTree1()
        Dim myMrinfo As New System.IO.FileInfo(Application.StartupPath & "\cfg\myrominfo.txt")

        ' Both counters are reset even when the file is missing, so in that case tgnum stays 0 and
        ' the tree is left untouched.
        Fnum = 0
        tgnum = 0

        Dim name, description, rom, bios, FileDate As String
        ' The file is opened only after this existence check. The same path is built again on the
        ' next line.
        If myMrinfo.Exists Then
            Dim FilePath As String = Application.StartupPath & "\cfg\myrominfo.txt"
            Dim myStream As New FileStream(FilePath, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim myRead As New StreamReader(myStream)
            Dim Node1 As TreeNode

            ' Each record is five lines: name, description, rom, bios, date. Peek is checked only
            ' before a record, so the file must hold a whole multiple of five lines.
            Do While myRead.Peek <> -1
                name = myRead.ReadLine
                description = myRead.ReadLine
                rom = myRead.ReadLine
                bios = myRead.ReadLine
                FileDate = myRead.ReadLine

                ' TreeView1 is not cleared here, so any nodes it already holds stay and the new
                ' ones are added after them.
                With Me.TreeView1.Nodes
                    ' Child order differs from file order: Nodes(0) is the description, 1 the
                    ' name, 2 the bios, 3 the date. Code that reads these children by index depends
                    ' on this order.
                    Node1 = .Add(rom)
                    Node1.Nodes.Add(description)
                    Node1.Nodes.Add(name)
                    Node1.Nodes.Add(bios)
                    Node1.Nodes.Add(FileDate)

                    ' tgnum ends equal to the number of records read in this call. For example, a
                    ' 20-line file gives 4.
                    tgnum = tgnum + 1
                End With
            Loop
            ' Closing the StreamReader also closes its underlying stream, so the second Close call
            ' has nothing left to release.
            myRead.Close()
            myStream.Close()
        End If
    End Sub

End Class
