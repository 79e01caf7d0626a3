' Loads and saves the form's settings as plain line-based text files in the cfg folder beside the
' executable, and handles the settings UI events that page through sections and wizard steps. The
' Fill routines read fixed-size records into TreeView1, TreeView2 and TreeView3 and their count
' labels: three lines per category, five per rom or favourite, and for AutoPlay a two-line header
' followed by names. The Save routines write the same layouts back from those trees, so each
' reader and writer pair must keep the same field order. A leading "*" on a node's text marks it:
' such categories are shown as excluded, and only starred nodes are saved as favourites or
' AutoPlay games. Event handlers update shared fields such as MBC, WheelDirection, speed and
' WizardStep and, once LoadFinish is true, immediately rewrite the matching file.
Imports System.IO
Partial Public Class ultraconfig
    Inherits System.Windows.Forms.Form

    Public Sub FillTree2()
        Dim myFile3 As System.IO.FileInfo = New System.IO.FileInfo(System.Windows.Forms.Application.StartupPath & "\cfg\category.txt")
        Dim FilePath As String
        ' TCNum counts every category record and CNum only those without a leading "*"; both
        ' restart at zero here.
        TCNum = 0
        CNum = 0

        If myFile3.Exists Then
            FilePath = System.Windows.Forms.Application.StartupPath & "\cfg\category.txt"
            Dim filestream34 As New System.IO.FileStream(FilePath, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.Read)
            Dim sr34 As New System.IO.StreamReader(filestream34)
            ' Each category record is three lines: the name, then two number lines that become the
            ' node's first and second children. Once the stream runs out, the remaining ReadLine
            ' calls return Nothing.
            Do While sr34.Peek() <> -1
                Dim myTreeNode As Windows.Forms.TreeNode
                Dim readcname As String = sr34.ReadLine
                readnum = sr34.ReadLine
                readcnum = sr34.ReadLine

                myTreeNode = TreeView2.Nodes.Add(readcname)
                myTreeNode.Checked = True
                myTreeNode.Nodes.Add(readnum)
                myTreeNode.Nodes.Add(readcnum)
                TCNum = TCNum + 1
                CNum = CNum + 1
                ' A leading "*" marks a category as excluded: it is shown red and unchecked, taken
                ' back out of CNum and kept out of ComboBox16. For example, three records with one
                ' starred give TCNum 3 and CNum 2. Each starred node becomes the selection in
                ' turn, so the last starred one stays selected.
                If readcname.StartsWith("*") Then
                    TreeView2.SelectedNode = myTreeNode
                    myTreeNode.ForeColor = System.Drawing.Color.Red
                    myTreeNode.Nodes(0).ForeColor = System.Drawing.Color.Red
                    myTreeNode.Nodes(1).ForeColor = System.Drawing.Color.Red
                    myTreeNode.Checked = False
                    CNum = CNum - 1
                End If
                If Not readcname.StartsWith("*") Then
                    ComboBox16.Items.Add(readcname)
                End If
            Loop
            sr34.Close()
            filestream34.Close()
        Else
            ' With no category.txt the tree is disabled, and SaveCat checks Enabled, so it will
            ' not create the file from an empty tree.
            TreeView2.Enabled = False
        End If
        ' With no file, both labels report zero.
        Label40.Text = TCNum.ToString & " categories total"
        Label41.Text = CNum.ToString & " categories available in ultrastyle"

    End Sub
    Public Sub FillTree3()
        Dim myFile5 As System.IO.FileInfo = New System.IO.FileInfo(System.Windows.Forms.Application.StartupPath & "\cfg\myrominfo.txt")
        Dim FilePath As String
        If myFile5.Exists Then
            Dim name, description, rom, bios, FileDate As String
            FilePath = System.Windows.Forms.Application.StartupPath & "\cfg\myrominfo.txt"
            Dim filestream36 As New System.IO.FileStream(FilePath, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.Read)
            Dim sr36 As New System.IO.StreamReader(filestream36)
            ' Records are five lines: name, description, rom, bios, date. All five are read so the
            ' next record starts on the right line. The node shows the rom as its text, with
            ' description as child 0 and name as child 1; FillAP and SaveAutoPlay rely on child 1.
            Do While sr36.Peek() <> -1
                Dim myTreeNode As Windows.Forms.TreeNode
                name = sr36.ReadLine
                description = sr36.ReadLine
                rom = sr36.ReadLine
                bios = sr36.ReadLine
                FileDate = sr36.ReadLine


                myTreeNode = TreeView3.Nodes.Add(rom)
                myTreeNode.Nodes.Add(description)
                myTreeNode.Nodes.Add(name)


            Loop
            sr36.Close()
            filestream36.Close()

        End If


    End Sub
    ''' <summary>
    ''' favorites.ini holds five-line records with the name first, which is the same layout SaveFav
    ''' writes. The four reads into Rnum only skip the rest of the record.
    ''' </summary>
    Public Sub FillFavs()
        Dim myFile4 As System.IO.FileInfo = New System.IO.FileInfo(System.Windows.Forms.Application.StartupPath & "\cfg\favorites.ini")
        Dim FilePath As String
        Dim Rnum As String
        If myFile4.Exists Then
            FilePath = System.Windows.Forms.Application.StartupPath & "\cfg\favorites.ini"
            Dim filestream35 As New System.IO.FileStream(FilePath, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.Read)
            Dim sr35 As New System.IO.StreamReader(filestream35)
            Do While sr35.Peek() <> -1
                Dim myName As String = sr35.ReadLine
                Rnum = sr35.ReadLine

                Rnum = sr35.ReadLine
                Rnum = sr35.ReadLine
                Rnum = sr35.ReadLine
                Dim myTreeNode As TreeNode
                For Each myTreeNode In TreeView1.Nodes
                    ' TreeView1 nodes keep the name in child 1, and that is what is matched here.
                    ' Every node with that name gets checked.
                    If myTreeNode.Nodes(1).Text = myName Then
                        TreeView1.SelectedNode = myTreeNode
                        myTreeNode.Checked = True
                    End If
                Next
            Loop
            sr35.Close()
            filestream35.Close()


        End If
        ' tgnum and Fnum are form fields that this routine reads but does not change.
        Label34.Text = tgnum.ToString & " games total"
        Label35.Text = Fnum.ToString & " games available in favorites"

    End Sub
    Public Sub FillAP()
        Dim FilePath As String = System.Windows.Forms.Application.StartupPath & "\cfg\AutoPlay.txt"
        Dim myFile6 As System.IO.FileInfo = New System.IO.FileInfo(FilePath)
        ' Until the first save writes AutoPlay.txt, AutoPlay starts off with no games.
        If myFile6.Exists Then
            Dim filestream37 As New System.IO.FileStream(FilePath, IO.FileMode.Open, IO.FileAccess.Read, System.IO.FileShare.Read)
            Dim sr37 As New System.IO.StreamReader(filestream37)
            ' The first two lines are the on flag and the delay text; every line after that is one
            ' game name.
            Ton = sr37.ReadLine
            Time = sr37.ReadLine
            Dim myAP As String = ""
            Do While sr37.Peek() <> -1
                myAP = sr37.ReadLine
                Dim myTreeNode As Windows.Forms.TreeNode
                For Each myTreeNode In TreeView3.Nodes
                    ' Child 1 holds the name with a "name=" prefix, so the bare name from the file
                    ' is prefixed before matching; "abc" matches a child reading "name=abc", and
                    ' every matching node is checked.
                    If myTreeNode.Nodes(1).Text = "name=" & myAP Then
                        TreeView3.SelectedNode = myTreeNode
                        myTreeNode.Checked = True


                    End If
                Next

            Loop
            sr37.Close()
            filestream37.Close()
        End If
        Label50.Text = tgnum.ToString & " games total"
        Label51.Text = Ac.ToString & " games available for AutoPlay"

        ' Only the value "1" turns AutoPlay on; any other value leaves the check box off and the
        ' delay box disabled while it still shows Time.
        If Ton = "1" Then
            CheckBox3.Checked = True
            TextBox15.Text = Time
        Else
            CheckBox3.Checked = False
            TextBox15.Text = Time
            TextBox15.Enabled = False
        End If


    End Sub
    ''' <summary>
    ''' These strings are the section names ListBox1_SelectedIndexChanged compares against, so a
    ''' renamed entry must change in both places. Selecting index 0 raises that handler and shows
    ''' the Paths groups.
    ''' </summary>
    Public Sub FillList()
        ListBox1.Items.Add("Paths")
        ListBox1.Items.Add("Controls")
        ListBox1.Items.Add("Visual Elements")
        ListBox1.Items.Add("Sound")
        ListBox1.Items.Add("Show / Hide")
        ListBox1.Items.Add("Startup / Shutdown")
        ListBox1.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Favourites are chosen by a leading "*" on the node text, not by the Checked state. The five
    ''' lines are written name first to match what FillFavs reads.
    ''' </summary>
    Public Sub SaveFav()
        Dim FilePath As String = System.Windows.Forms.Application.StartupPath & "\cfg\favorites.ini"
        ' FileMode.Create truncates the file, so favorites.ini ends up holding only the nodes
        ' starred right now, and is empty when none are.
        Dim filestream5 As New System.IO.FileStream(FilePath, System.IO.FileMode.Create, System.IO.FileAccess.Write, FileShare.ReadWrite)
        Dim sw5 As New System.IO.StreamWriter(filestream5)
        Dim myTreeNode As Windows.Forms.TreeNode
        Dim myName, myDescription, myRom, myBios, myDate As String
        For Each myTreeNode In TreeView1.Nodes
            If myTreeNode.Text.StartsWith("*") Then
                ' Drops the one-character "*" so the stored rom has no marker.
                myRom = myTreeNode.Text.Substring(1)
                ' Each favourite node needs at least four children, in the order description,
                ' name, bios and date, or indexing them throws.
                myDescription = myTreeNode.Nodes(0).Text
                myName = myTreeNode.Nodes(1).Text
                myBios = myTreeNode.Nodes(2).Text
                myDate = myTreeNode.Nodes(3).Text
                sw5.WriteLine(myName)
                sw5.WriteLine(myDescription)
                sw5.WriteLine(myRom)
                sw5.WriteLine(myBios)
                sw5.WriteLine(myDate)
            End If
        Next
        sw5.Flush()
        sw5.Close()
        filestream5.Close()
    End Sub
    Public Sub SaveCat()
        ' Skipped while the tree is disabled, which FillTree2 does when category.txt was missing.
        If TreeView2.Enabled Then
            Dim FilePath As String = System.Windows.Forms.Application.StartupPath & "\cfg\category.txt"
            Dim filestream7 As New System.IO.FileStream(FilePath, System.IO.FileMode.Create, System.IO.FileAccess.Write, System.IO.FileShare.ReadWrite)
            Dim sw7 As New System.IO.StreamWriter(filestream7)
            Dim mycategoryNode As Windows.Forms.TreeNode
            ' Writes three lines per category in tree order, the layout FillTree2 reads. The node
            ' text keeps its "*", so exclusions survive a save and reload, and the order set by
            ' Button6 and Button7 is what gets stored.
            For Each mycategoryNode In TreeView2.Nodes
                sw7.WriteLine(mycategoryNode.Text)
                sw7.WriteLine(mycategoryNode.Nodes(0).Text)
                sw7.WriteLine(mycategoryNode.Nodes(1).Text)
            Next
            sw7.Flush()
            sw7.Close()
            filestream7.Close()
        End If
    End Sub
    Public Sub SaveAutoPlay()
        Dim FilePath As String = System.Windows.Forms.Application.StartupPath & "\cfg\AutoPlay.txt"
        Dim filestream6 As New System.IO.FileStream(FilePath, IO.FileMode.Create, IO.FileAccess.Write, System.IO.FileShare.ReadWrite)
        Dim sw6 As New System.IO.StreamWriter(filestream6)
        ' The header lines match what FillAP reads: Ton, then the delay text from TextBox15.
        sw6.WriteLine(Ton)
        sw6.WriteLine(TextBox15.Text)
        Dim myTreeNode As Windows.Forms.TreeNode
        For Each myTreeNode In TreeView3.Nodes
            If myTreeNode.Text.StartsWith("*") Then
                ' Substring(5) removes the five characters of "name=", so a child reading
                ' "name=abc" is stored as "abc", and FillAP adds the prefix back when matching. A
                ' child shorter than five characters makes Substring throw.
                sw6.WriteLine(myTreeNode.Nodes(1).Text.Substring(5))
            End If
        Next
        sw6.Flush()
        sw6.Close()
        filestream6.Close()
    End Sub
    Public Sub SaveConfig()

        ' The current config.ini is copied to config.bak before it is recreated below.
        FileCopy(System.Windows.Forms.Application.StartupPath & "\cfg\config.ini", System.Windows.Forms.Application.StartupPath & "\cfg\config.bak")
        ' Disabled resolution boxes leave ResW and ResH at their previous values, and StartMeUp
        ' changes only while RadioButton4 is checked.
        If Wbox.Enabled Then
            ResW = Wbox.Text
        End If
        If Hbox.Enabled Then
            ResH = Hbox.Text
        End If
        If RadioButton4.Checked Then
            StartMeUp = ComboBox16.Text
        End If
        ' Text matching no case leaves Zoom, MStyle, MMode or CubeStyle unchanged. The same holds for
        ' MButtons.
        Select Case ComboBox17.Text
            Case "Small - 17/19 Marquees"
                Zoom = 1
            Case "Medium - 13/15 Marquees"
                Zoom = 2
            Case "Large - 11/13 Marquees"
                Zoom = 3
        End Select
        Select Case ComboBox18.Text
            Case "Rounded"
                MStyle = 1
            Case "Rounded Outline"
                MStyle = 2
            Case "Plank"
                MStyle = 3
        End Select
        Select Case ComboBox19.Text
            Case "Trackball: Up & Down"
                MMode = 1
            Case "Spinner: Left & Right"
                MMode = 2
        End Select
        Select Case ComboBox13.Text
            Case "Standard Cube"
                CubeStyle = 1
            Case "Rounded Cube"
                CubeStyle = 2
            Case "Oblong Cylinder"
                CubeStyle = 3
            Case "Phantom Zone"
                CubeStyle = 4
        End Select
        ' CheckBox18 appends "i" to the button code: "Up/Down a Letter" gives "updni" when it is
        ' checked and "updn" when it is not.
        If CheckBox18.Checked Then
            Select Case ComboBox23.Text
                Case "Up/Down X# of Games"
                    MButtons = "xnumgi"
                Case "Up/Down a Letter"
                    MButtons = "updni"
            End Select
        Else
            Select Case ComboBox23.Text
                Case "Up/Down X# of Games"
                    MButtons = "xnumg"
                Case "Up/Down a Letter"
                    MButtons = "updn"
            End Select
        End If

        ' config.ini is positional with no keys, and the trailing numbers give each value's place.
        ' Adding, dropping or reordering a write therefore shifts every later value for whatever
        ' reads the file.
        Dim FilePath As String = System.Windows.Forms.Application.StartupPath & "\cfg\config.ini"
        Dim filestream4 As New System.IO.FileStream(FilePath, IO.FileMode.Create, IO.FileAccess.Write, System.IO.FileShare.ReadWrite)
        Dim sw4 As New System.IO.StreamWriter(filestream4)
        sw4.WriteLine(ResW) '1
        sw4.WriteLine(ResH) '2
        sw4.WriteLine(TextBox1.Text) '3
        sw4.WriteLine(TextBox4.Text) '4
        sw4.WriteLine(TextBox3.Text) '5
        sw4.WriteLine(TextBox9.Text) '6
        sw4.WriteLine(TextBox16.Text) '7
        sw4.WriteLine(TextBox17.Text) '8
        sw4.WriteLine(TextBox18.Text) '9
        sw4.WriteLine(TextBox19.Text) '10
        sw4.WriteLine(TextBox25.Text) '11
        sw4.WriteLine(TextBox26.Text) '12
        sw4.WriteLine(ComboBox1.Text) '13
        sw4.WriteLine(TextBox8.Text) '14
        sw4.WriteLine(Label71.Text) '15
        sw4.WriteLine(Label72.Text) '16
        sw4.WriteLine(Label73.Text) '17
        sw4.WriteLine(MBC) '18
        sw4.WriteLine(Label74.Text) '19
        sw4.WriteLine(Label75.Text) '20
        sw4.WriteLine(Label76.Text) '21
        sw4.WriteLine(TextBox21.Text) '22
        sw4.WriteLine(ComboBox21.Text) '23
        sw4.WriteLine(StartMeUp) '24
        sw4.WriteLine(Clones) '25
        sw4.WriteLine(AllowAddFav) '26
        sw4.WriteLine(AllowRemFav) '27
        sw4.WriteLine(Other) '28
        sw4.WriteLine(ComboBox25.Text) '29
        ' These thirteen values are the myAL entries at each combo's selected index, not the
        ' combos' own text. Each of these combos needs a selection, since SelectedIndex is -1 when
        ' there is none.
        sw4.WriteLine(myAL(ComboBox2.SelectedIndex)) '30
        sw4.WriteLine(myAL(ComboBox3.SelectedIndex)) '31
        sw4.WriteLine(myAL(ComboBox4.SelectedIndex)) '32
        sw4.WriteLine(myAL(ComboBox5.SelectedIndex)) '33
        sw4.WriteLine(myAL(ComboBox6.SelectedIndex)) '34
        sw4.WriteLine(myAL(ComboBox7.SelectedIndex)) '35
        sw4.WriteLine(myAL(ComboBox8.SelectedIndex)) '36
        sw4.WriteLine(myAL(ComboBox9.SelectedIndex)) '37
        sw4.WriteLine(myAL(ComboBox10.SelectedIndex)) '38
        sw4.WriteLine(myAL(ComboBox11.SelectedIndex)) '39
        sw4.WriteLine(myAL(ComboBox12.SelectedIndex)) '40
        sw4.WriteLine(myAL(ComboBox20.SelectedIndex)) '41
        sw4.WriteLine(myAL(ComboBox26.SelectedIndex)) '42
        sw4.WriteLine(TextBox7.Text) '43
        sw4.WriteLine(ACMode) '44
        sw4.WriteLine(Zoom) '45
        sw4.WriteLine(CubeSpin) '46
        sw4.WriteLine(ShowGameX) '47
        sw4.WriteLine(CubeStyle) '48
        ' Lower-cased before writing, so mixed-case combo text is stored in lower case.
        sw4.WriteLine(LCase(ComboBox15.Text)) '49
        sw4.WriteLine(TextBox13.Text) '50
        sw4.WriteLine(TextBox14.Text) '51
        sw4.WriteLine(s1) '52
        sw4.WriteLine(s2) '53
        sw4.WriteLine(s3) '54
        sw4.WriteLine(s4) '55
        sw4.WriteLine(s5) '56
        sw4.WriteLine(s6) '57
        sw4.WriteLine(s7) '58
        sw4.WriteLine(MStyle) '59
        sw4.WriteLine(MMode) '60
        sw4.WriteLine(TextBox22.Text) '61
        sw4.WriteLine(TextBox23.Text) '62
        sw4.WriteLine(ShowClock) '63
        sw4.WriteLine(ShowCBinfo) '64
        sw4.WriteLine(MButtons) '65
        sw4.WriteLine(WheelDirection) '66
        sw4.WriteLine(Rotate) '67
        sw4.WriteLine(speed) '68
        sw4.WriteLine(StartUp) '69
        sw4.WriteLine(ComboBox22.Text) '70
        sw4.Flush()
        sw4.Close()
        filestream4.Close()
    End Sub
    Public Sub SaveOther()
        Dim FilePath As String = System.Windows.Forms.Application.StartupPath & "\cfg\Other.txt"
        Dim filestream8 As New System.IO.FileStream(FilePath, System.IO.FileMode.Create, System.IO.FileAccess.Write, FileShare.ReadWrite)
        Dim sw8 As New System.IO.StreamWriter(filestream8)
        ' Write rather than WriteLine stores the text box contents exactly, with no line break
        ' added at the end.
        sw8.Write(TextBox28.Text)
        sw8.Flush()
        sw8.Close()
        filestream8.Close()
    End Sub

    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        ' Forces a garbage collection on tab clicks, but only after loading has finished.
        If LoadFinish Then GC.Collect()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The group boxes of each section tile the same area, so only the chosen section's show.
        Dim Section As String = ListBox1.Text
        ' Each Visible is set to the result of comparing Section with one name, so text matching
        ' none of the FillList names hides every group.
        GroupBox2.Visible = Section = "Paths"
        GroupBox21.Visible = Section = "Paths"
        GroupBox20.Visible = Section = "Paths"
        GroupBox11.Visible = Section = "Paths"
        GroupBox28.Visible = Section = "Controls"
        GroupBox8.Visible = Section = "Controls"
        GroupBox18.Visible = Section = "Controls"
        GroupBox29.Visible = Section = "Controls"
        GroupBox9.Visible = Section = "Controls"
        GroupBox27.Visible = Section = "Visual Elements"
        GroupBox1.Visible = Section = "Visual Elements"
        GroupBox3.Visible = Section = "Visual Elements"
        GroupBox4.Visible = Section = "Visual Elements"
        GroupBox10.Visible = Section = "Visual Elements"
        GroupBox17.Visible = Section = "Visual Elements"
        GroupBox37.Visible = Section = "Visual Elements"
        GroupBox5.Visible = Section = "Visual Elements"
        GroupBox36.Visible = Section = "Visual Elements"
        GroupBox13.Visible = Section = "Sound"
        GroupBox19.Visible = Section = "Sound"
        GroupBox22.Visible = Section = "Show / Hide"
        GroupBox14.Visible = Section = "Show / Hide"
        GroupBox6.Visible = Section = "Show / Hide"
        GroupBox25.Visible = Section = "Show / Hide"
        GroupBox16.Visible = Section = "Show / Hide"
        GroupBox15.Visible = Section = "Startup / Shutdown"
        GroupBox26.Visible = Section = "Startup / Shutdown"
        GroupBox35.Visible = Section = "Startup / Shutdown"
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' Next stops at the last step, the one with the catver.ini / genrev.ini path.
        If WizardStep < 3 Then WizardStep += 1
        ShowWizardStep()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Back stops at step 0, so WizardStep stays within 0 to 3.
        If WizardStep > 0 Then WizardStep -= 1
        ShowWizardStep()
    End Sub

    ''' <summary>
    ''' The group boxes of each wizard step tile the same area, so only the current step's show.
    ''' </summary>
    Private Sub ShowWizardStep()
        GroupBox23.Visible = WizardStep = 0
        GroupBox30.Visible = WizardStep = 1
        GroupBox31.Visible = WizardStep = 1
        GroupBox32.Visible = WizardStep = 2
        GroupBox34.Visible = WizardStep = 3
        GroupBox33.Visible = WizardStep = 3
        GroupBox7.Visible = WizardStep = 3
        ' The Back button is hidden on the first step because there is no earlier step to go to.
        Button2.Visible = WizardStep > 0
    End Sub

    Private Sub RadioButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.Click
        If RadioButton11.Checked Then
            ' The config is rewritten only once LoadFinish is true, so these handlers do not save
            ' while the form is still loading. The three radio handlers below follow the same
            ' pattern.
            MBC = "random"
            If LoadFinish Then SaveConfig()
        End If
    End Sub

    Private Sub RadioButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.Click
        If RadioButton12.Checked Then
            MBC = "static"
            If LoadFinish Then SaveConfig()
        End If
    End Sub

    Private Sub RadioButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.Click
        If RadioButton9.Checked Then
            WheelDirection = "AZ"
            If LoadFinish Then SaveConfig()
        End If
    End Sub

    Private Sub RadioButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.Click
        If RadioButton10.Checked Then
            WheelDirection = "ZA"
            If LoadFinish Then SaveConfig()
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected category up one place; with no node selected nothing moves. The clone
    ''' carries the child nodes, so both number lines move with the name.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim selected As TreeNode = TreeView2.SelectedNode
        If selected Is Nothing Then Exit Sub
        Dim myCopy As TreeNode = selected.Clone()

        ' Check that SelectNode has no parent node, i.e., it is a rootNode
        If TreeView2.SelectedNode.Parent Is Nothing Then
            Try
                'Note that here top node (index 0) has no previous node. So the root node must have atleast index 1
                If Not selected.PrevNode Is Nothing Then
                    ' Trace: with A, B, C and B selected at index 1, the copy goes in at 0, giving
                    ' B', A, B, C, and removing B leaves B', A, C.
                    TreeView2.Nodes.Insert(selected.Index - 1, myCopy)
                    selected.Remove()
                    TreeView2.SelectedNode = myCopy
                End If
            Catch exp As Exception
                ' Any exception from the move is shown in full in a message box instead of being
                ' raised.
                MessageBox.Show(exp.ToString())
            End Try
            ' Saves whenever a root node was selected, even when it was already first and nothing
            ' moved.
            If LoadFinish Then SaveCat()
        End If

    End Sub

    ''' <summary>
    ''' Moves the selected category down one place; like Button6, it does nothing with no node
    ''' selected.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim selected As TreeNode = TreeView2.SelectedNode
        If selected Is Nothing Then Exit Sub
        Dim myCopy As TreeNode = selected.Clone()

        'Check that SelectNode is a rootNode
        If TreeView2.SelectedNode.Parent Is Nothing Then
            Try
                If Not selected.NextNode Is Nothing Then
                    ' Index + 2 is needed because the original still sits in front of the
                    ' insertion point. With A, B, C and A selected at index 0, the copy goes in at
                    ' 2, giving A, B, A', C, and removing A leaves B, A', C.
                    TreeView2.Nodes.Insert(selected.Index + 2, myCopy)
                    selected.Remove()
                    TreeView2.SelectedNode = myCopy
                End If
            Catch exp As Exception
                MessageBox.Show(exp.ToString())
            End Try
            ' As with Button6, this saves even when the node was already last.
            If LoadFinish Then SaveCat()
        End If
    End Sub
    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        ' Label80 shows the value, and speed holds it for the 68th value SaveConfig writes.
        ' ValueChanged also fires when the value is set in code, so the LoadFinish check stops a
        ' save during loading.
        Label80.Text = TrackBar1.Value
        speed = TrackBar1.Value
        If LoadFinish Then SaveConfig()
    End Sub

End Class
