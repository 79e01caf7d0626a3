' Handles the events of the settings window. Each control event copies the user's choice into a
' shared form field such as ACMode, StartMeUp, ResW or s1 to s7, and then writes the files at once
' through SaveConfig, SaveAutoPlay, SaveFav, SaveCat or SaveOther. These saves run only once
' LoadFinish is True, so filling the controls while the form loads doesn't write anything back.
' Three tree views keep favourite games, enabled categories and the AutoPlay pool; a check mark
' there changes the node's star, colour and a running count. Focus and hover handlers put a hint
' in StatusBar1 and clear it when focus or the pointer leaves.
Option Explicit On 

Imports System
Imports System.IO
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Math
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports Microsoft.Win32

Partial Public Class ultraconfig
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Maps the three display texts to the lowercase words stored in ACMode. Any other text leaves
    ''' ACMode unchanged. This part runs before the LoadFinish test, so ACMode also follows whatever
    ''' the load code puts in the box.
    ''' </summary>
    Private Sub ComboBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox14.SelectedIndexChanged
        Select Case ComboBox14.Text
            Case "Upright"
                ACMode = "upright"
            Case "Cocktail - Clockwise"
                ACMode = "clockwise"
            Case "Cocktail - CounterClockwise"
                ACMode = "counterclockwise"
        End Select

        ' The hint and the save happen only after loading. For example, picking "Cocktail -
        ' Clockwise" sets ACMode to "clockwise", shows the -ror hint and then saves. "Upright"
        ' saves with no message.
        If LoadFinish = True Then
            Select Case ComboBox14.Text
                Case "Cocktail - Clockwise"
                    MsgBox("Add -ror to the Command Line Parameters box on the bottom of the Main options tab to rotate all games Clockwise")
                Case "Cocktail - CounterClockwise"
                    MsgBox("Add -rol to the Command Line Parameters box on the bottom of the Main options tab to rotate all games CounterClockwise")
            End Select

            SaveConfig()
        End If

    End Sub

    ''' <summary>
    ''' The check boxes below share one pattern: Click turns Checked into "1" or "0" in a string
    ''' field, then saves if loading is done. Click is raised by a user click, PerformClick or
    ''' OnClick, but not when code sets Checked, so the load code can set these boxes without
    ''' running this.
    ''' </summary>
    Private Sub CheckBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.Click
        If CheckBox16.Checked = True Then
            ShowClock = "1"
        Else
            ShowClock = "0"
        End If

        ' While LoadFinish is False only the field changes; the saved file keeps its old value
        ' until a later save.
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub CheckBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.Click
        If CheckBox17.Checked = True Then
            ShowCBinfo = "1"
        Else
            ShowCBinfo = "0"
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        If CheckBox1.Checked = True Then
            CubeSpin = "1"
        Else
            CubeSpin = "0"
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    ''' <summary>
    ''' The fields s1 to s7 come from CheckBox4, 5, 6, 7, 8, 10 and 12, in that order. Box and field
    ''' numbers don't line up, so keep this pairing when boxes are added or moved.
    ''' </summary>
    Private Sub CheckBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.Click
        If CheckBox4.Checked = True Then
            s1 = "1"
        Else
            s1 = "0"
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub CheckBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.Click
        If CheckBox5.Checked = True Then
            s2 = "1"
        Else
            s2 = "0"
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub CheckBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.Click
        If CheckBox6.Checked = True Then
            s3 = "1"
        Else
            s3 = "0"
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub CheckBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.Click
        If CheckBox7.Checked = True Then
            s4 = "1"
        Else
            s4 = "0"
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub CheckBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.Click
        If CheckBox8.Checked = True Then
            s5 = "1"
        Else
            s5 = "0"
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub CheckBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.Click
        If CheckBox10.Checked = True Then
            s6 = "1"
        Else
            s6 = "0"
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub CheckBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.Click
        If CheckBox12.Checked = True Then
            s7 = "1"
        Else
            s7 = "0"
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    ''' <summary>
    ''' GotFocus puts a hint in the status bar and the matching LostFocus clears it, so only the
    ''' focused control's hint shows. The same pairing repeats for the controls below.
    ''' </summary>
    Private Sub ComboBox17_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox17.GotFocus
        StatusBar1.Text = "The notation x/x means visible Upright/Cocktail Marquees"
    End Sub

    Private Sub ComboBox17_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox17.LostFocus
        StatusBar1.Text = ""
    End Sub

    Private Sub ComboBox19_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox19.GotFocus
        StatusBar1.Text = "Trackball mode reads mouse up and down movements. " & _
            "Spinner mode reads mouse left and right movements."
    End Sub

    Private Sub ComboBox19_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox19.LostFocus
        StatusBar1.Text = ""
    End Sub

    ''' <summary>
    ''' One handler serves all the key boxes listed in Handles. A box that is left out of this list
    ''' shows no hint.
    ''' </summary>
    Private Sub KeyBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.GotFocus, ComboBox3.GotFocus, ComboBox4.GotFocus, ComboBox5.GotFocus, ComboBox6.GotFocus, ComboBox7.GotFocus, ComboBox8.GotFocus, ComboBox9.GotFocus, ComboBox10.GotFocus, ComboBox11.GotFocus, ComboBox12.GotFocus, ComboBox20.GotFocus
        StatusBar1.Text = "Choose the key on your controls that does this; the keys can be changed when Controller Setup is Custom"
    End Sub

    Private Sub KeyBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.LostFocus, ComboBox3.LostFocus, ComboBox4.LostFocus, ComboBox5.LostFocus, ComboBox6.LostFocus, ComboBox7.LostFocus, ComboBox8.LostFocus, ComboBox9.LostFocus, ComboBox10.LostFocus, ComboBox11.LostFocus, ComboBox12.LostFocus, ComboBox20.LostFocus
        StatusBar1.Text = ""
    End Sub

    Private Sub TextBox26_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.GotFocus
        StatusBar1.Text = "This is the folder of MP3s that ultrastyle plays"
    End Sub

    Private Sub TextBox26_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.LostFocus
        StatusBar1.Text = ""
    End Sub

    Private Sub CheckBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        If CheckBox2.Checked = True Then
            ShowGameX = "1"
        Else
            ShowGameX = "0"
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    ''' <summary>
    ''' Adds or removes a value named "ultrastyle" under the machine-wide Run key, pointing at
    ''' ultrastyle.exe in this program's folder. When checking, an existing value is left alone. VB
    ''' treats an empty string as equal to Nothing, so an empty value also counts as missing and is
    ''' overwritten.
    ''' </summary>
    Private Sub CheckBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.Click
        Dim key As RegistryKey
        Try
            If CheckBox15.Checked = True Then
                StartUp = "1"
                key = Registry.LocalMachine.OpenSubKey("Software\microsoft\windows\currentversion\run", True)
                ' GetValue returns Nothing when the value doesn't exist, which sends the code to
                ' SetValue.
                Dim myvalue As String = key.GetValue("ultrastyle")
                If myvalue = Nothing Then
                    key.SetValue("ultrastyle", Application.StartupPath & "\ultrastyle.exe")
                End If
                key.Close()
            Else
                StartUp = "0"

                key = Registry.LocalMachine.OpenSubKey("Software\microsoft\windows\currentversion\run", True)
                ' A missing value, e.g. when the box is unchecked without the entry ever having been
                ' added, leaves nothing to delete.
                key.DeleteValue("ultrastyle", False)
                key.Close()

            End If
        Catch ex As System.Security.SecurityException
            ' Without administrator rights the key can't be opened for writing; the box and StartUp
            ' go back to what they were.
            MsgBox("Run at startup could not be changed: " & ex.Message)
            ' Click has already toggled the box, so negating it restores the state the user saw
            ' before. StartUp is then set to match, so the save below writes the restored value
            ' and not the one that failed.
            CheckBox15.Checked = Not CheckBox15.Checked
            If CheckBox15.Checked Then StartUp = "1" Else StartUp = "0"
        End Try

        ' This runs after either branch and after a caught failure, so config.ini always gets the
        ' StartUp value the box shows.
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub CheckBox15_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox15.GotFocus
        StatusBar1.Text = "Check this box to run ultrastyle at startup, uncheck to remove from startup"
    End Sub

    Private Sub CheckBox15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox15.LostFocus
        StatusBar1.Text = ""
    End Sub

    Private Sub TextBox22_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox22.GotFocus
        StatusBar1.Text = "Event Sounds all share this volume level, valid range is 0-100"
    End Sub

    Private Sub TextBox22_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox22.LostFocus
        StatusBar1.Text = ""
    End Sub

    Private Sub TextBox23_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox23.GotFocus
        StatusBar1.Text = "MP3 Volume should be below Event Volume so you can still hear the Events, valid range is 0-100"
    End Sub

    Private Sub TextBox23_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox23.LostFocus
        StatusBar1.Text = ""
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click

        ' Limits the dialog to .ini files. The file chosen is kept in catpath.ini rather than in
        ' config.ini.
        OpenFileDialog1.Filter = "Configuration Settings (*.ini)|*.ini"

        ' Cancel writes nothing.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The chosen path is shown first and then written to the file, so the box and
            ' catpath.ini hold the same text.
            TextBox20.Text = OpenFileDialog1.FileName


            ' catpath.ini lives in the cfg folder next to the program. FileStream doesn't create
            ' folders, so cfg must already exist.
            Dim catpath As String = Application.StartupPath & "\cfg\catpath.ini"
            ' FileMode.Create truncates an existing file, so the new path replaces the old one and
            ' is never appended to it.
            Dim fp As New FileStream(catpath, FileMode.Create, FileAccess.ReadWrite, FileShare.ReadWrite)
            Dim fr As New StreamWriter(fp)
            fr.WriteLine(TextBox20.Text)

            ' Flush pushes the writer's buffer into the stream before it closes. The file ends up
            ' with one line: the path followed by a line break.
            fr.Flush()
            fr.Close()
            fp.Close()
        End If

    End Sub

    ''' <summary>
    ''' Each '...' button on the Config tab puts the chosen folder into the path box beside it,
    ''' whose TextChanged handler saves it. Cancel changes nothing.
    ''' </summary>
    Private Sub PathButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button3.Click, Button9.Click, Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button17.Click, Button18.Click, Button31.Click, Button32.Click
        ' Each button maps to exactly one path box. Button and box numbers often differ (Button19
        ' goes with TextBox16, Button17 with TextBox13), so add a pair here whenever a button
        ' joins the Handles list.
        Dim PathBox As TextBox = Nothing
        If sender Is Button1 Then PathBox = TextBox1
        If sender Is Button3 Then PathBox = TextBox3
        If sender Is Button9 Then PathBox = TextBox9
        If sender Is Button19 Then PathBox = TextBox16
        If sender Is Button20 Then PathBox = TextBox17
        If sender Is Button21 Then PathBox = TextBox18
        If sender Is Button22 Then PathBox = TextBox19
        If sender Is Button17 Then PathBox = TextBox13
        If sender Is Button18 Then PathBox = TextBox14
        If sender Is Button31 Then PathBox = TextBox25
        If sender Is Button32 Then PathBox = TextBox26

        ' Setting Text raises that box's TextChanged, which saves once loading is done. The dialog
        ' object keeps SelectedPath between uses, so it opens at the folder chosen last.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            PathBox.Text = FolderBrowserDialog1.SelectedPath
        End If

    End Sub

    ''' <summary>
    ''' The start-up radio buttons store a fixed label in StartMeUp and disable ComboBox16, which
    ''' only RadioButton4 turns on. Clicking a radio button checks it before Click is raised, so
    ''' Checked is normally True when this runs.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        If RadioButton1.Checked = True Then
            ComboBox16.Enabled = False
            StartMeUp = "All Games"

        End If

        ' The save runs even when Checked is False, which can only happen if the click left the
        ' button unchecked.
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        If RadioButton2.Checked = True Then
            ComboBox16.Enabled = False
            StartMeUp = "Favorites"

        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        If RadioButton3.Checked = True Then
            ComboBox16.Enabled = False
            StartMeUp = "Filter Wheel"

        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        If RadioButton4.Checked = True Then
            ' No StartMeUp value is set here. SaveConfig takes ComboBox16's text while this button
            ' is checked.
            ComboBox16.Enabled = True

        End If

        ' When loading is done this saves at once, while StartMeUp still holds whatever was set
        ' before.
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        If RadioButton5.Checked = True Then
            ComboBox16.Enabled = False
            StartMeUp = "Last Game"

        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    ''' <summary>
    ''' Clones stores "1" to show clone games and "0" to show only the original ROMs, as the box's
    ''' hint explains.
    ''' </summary>
    Private Sub CheckBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.Click
        If CheckBox11.Checked = True Then
            Clones = "1"
        Else
            Clones = "0"
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub CheckBox11_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox11.GotFocus
        StatusBar1.Text = "Check this box to show clone games in ultrastyle, uncheck it to show only the original ROMs"
    End Sub

    Private Sub CheckBox11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox11.LostFocus
        StatusBar1.Text = ""
    End Sub



    ''' <summary>
    ''' CheckBox13 and CheckBox19 allow adding and removing favourites as two separate switches,
    ''' each saved on its own.
    ''' </summary>
    Private Sub CheckBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.Click
        If CheckBox13.Checked = True Then
            AllowAddFav = "1"
        Else
            AllowAddFav = "0"
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub CheckBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox19.Click
        If CheckBox19.Checked = True Then
            AllowRemFav = "1"
        Else
            AllowRemFav = "0"
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub CheckBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.Click
        If CheckBox14.Checked = True Then
            Other = "1"
        Else
            Other = "0"
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    ''' <summary>
    ''' The slider can be used only while rotation is on. Turning rotation off only disables the
    ''' slider; its value stays as it was.
    ''' </summary>
    Private Sub CheckBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.Click
        If CheckBox9.Checked = True Then
            TrackBar1.Enabled = True
            Rotate = "1"
        Else
            TrackBar1.Enabled = False
            Rotate = "0"
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub CheckBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.Click
        If CheckBox3.Checked = True Then
            ' The minutes can be changed only while AutoPlay is on.
            TextBox15.Enabled = True
            Ton = "1"
        Else
            TextBox15.Enabled = False
            Ton = "0"
        End If

        ' AutoPlay settings are written by SaveAutoPlay, not SaveConfig, just like the minutes box
        ' and the AutoPlay tree.
        If LoadFinish = True Then
            SaveAutoPlay()
        End If

    End Sub

    ''' <summary>
    ''' Sets no field here; the handler only starts a save.
    ''' </summary>
    Private Sub CheckBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.Click

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub


    ''' <summary>
    ''' The drop-downs from here on store nothing themselves; a change only starts a save.
    ''' </summary>
    Private Sub ComboBox19_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox19.SelectedIndexChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox23_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox23.SelectedIndexChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub


    ''' <summary>
    ''' And evaluates both flags with no short circuit, which changes nothing here. In this file
    ''' Preset is set only by ComboBox22 while it writes the preset keys.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If LoadFinish = True And Preset = False Then
            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If LoadFinish = True And Preset = False Then
            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        If LoadFinish = True And Preset = False Then

            SaveConfig()
        End If

    End Sub


    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        If LoadFinish = True And Preset = False Then

            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        If LoadFinish = True And Preset = False Then

            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        If LoadFinish = True And Preset = False Then

            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        If LoadFinish = True And Preset = False Then

            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        If LoadFinish = True And Preset = False Then

            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged
        If LoadFinish = True And Preset = False Then

            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged
        If LoadFinish = True And Preset = False Then

            SaveConfig()
        End If

    End Sub


    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        If LoadFinish = True And Preset = False Then

            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox20_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox20.SelectedIndexChanged
        If LoadFinish = True And Preset = False Then

            SaveConfig()
        End If

    End Sub

    ''' <summary>
    ''' ComboBox26 has no focus hint; it takes part only in saving and in the preset.
    ''' </summary>
    Private Sub ComboBox26_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox26.SelectedIndexChanged
        If LoadFinish = True And Preset = False Then

            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox22_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox22.SelectedIndexChanged
        ' Dump sets this box while loading, and the stored keys then stay as read.
        If LoadFinish = True Then
            If ComboBox22.Text = "Custom" Then
                ' Choosing Custom only unlocks the key boxes. Their current keys stay as they are
                ' until the user changes them.
                EnableCombos()
            Else
                ' The preset controllers all send MAME's default keyboard keys. The key boxes skip
                ' their own saves while Preset is True, so the preset is saved once below.
                Preset = True
                ' Setting Text selects the matching item and raises that box's
                ' SelectedIndexChanged. For example, if ComboBox2 held "W", it now fires, sees
                ' Preset is True and returns without saving.
                ComboBox2.Text = "Up Arrow"
                ComboBox3.Text = "Down Arrow"
                ComboBox4.Text = "Left Arrow"
                ComboBox5.Text = "Right Arrow"
                ComboBox7.Text = "Left Alt/Menu"
                ComboBox6.Text = "Space"
                ComboBox8.Text = "Left Shift"
                ComboBox11.Text = "Z"
                ComboBox20.Text = "X"
                ComboBox26.Text = "5"
                ComboBox9.Text = "2"
                ComboBox10.Text = "Left Control"
                ComboBox12.Text = "ESCAPE"
                ' Locks the key boxes so the preset keys can't be changed until Custom is picked
                ' again, as the key boxes' hint says.
                DisableCombos()
                ' Preset must be back to False before the save below, and before any later user
                ' edit, so that the key boxes save their own changes again.
                Preset = False
            End If

            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox25_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox25.SelectedIndexChanged
        If LoadFinish = True Then

            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox18_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox18.SelectedIndexChanged
        If LoadFinish = True Then

            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox17_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox17.SelectedIndexChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox13.SelectedIndexChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox21_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox21.SelectedIndexChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox15.SelectedIndexChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    ''' <summary>
    ''' Copies the game name into StartMeUp whatever radio button is checked, even while loading.
    ''' The box is disabled under every other start choice, so a user can reach it only under
    ''' RadioButton4.
    ''' </summary>
    Private Sub ComboBox16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox16.SelectedIndexChanged
        StartMeUp = ComboBox16.Text
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    ''' <summary>
    ''' TextChanged fires on every keystroke, so typing "75" saves twice, first with "7". Nothing
    ''' here checks the 0 to 100 range given in the hint.
    ''' </summary>
    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If


    End Sub

    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If


    End Sub

    ''' <summary>
    ''' The path boxes save on every change, whether the text was typed or set by PathButton_Click.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub


    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If


    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    ''' <summary>
    ''' TextBox4, TextBox21, TextBox7 and TextBox8 save on every edit in the same way; their
    ''' contents aren't checked here.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub


    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If


    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub TextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If


    End Sub

    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If


    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If


    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If


    End Sub

    ''' <summary>
    ''' The AutoPlay minutes go through SaveAutoPlay. This box is enabled only while CheckBox3 is
    ''' ticked, so in practice edits happen only with AutoPlay on.
    ''' </summary>
    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        If LoadFinish = True Then
            SaveAutoPlay()
        End If

    End Sub

    ''' <summary>
    ''' The custom width and height save as they are typed; the boxes can be edited only after RB4
    ''' has enabled them.
    ''' </summary>
    Private Sub WBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wbox.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub HBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hbox.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    ''' <summary>
    ''' The three preset sizes set the width and height themselves and turn the custom boxes off.
    ''' </summary>
    Private Sub RB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1.Click
        ' For example, RB3 stores "1024" and "768" as strings. Wbox and Hbox keep their old
        ' numbers and are only disabled.
        If RB1.Checked = True Then
            ResW = "640"
            ResH = "480"
            Wbox.Enabled = False
            Hbox.Enabled = False
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub RB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2.Click
        If RB2.Checked = True Then
            ResW = "800"
            ResH = "600"
            Wbox.Enabled = False
            Hbox.Enabled = False
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub RB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB3.Click
        If RB3.Checked = True Then
            ResW = "1024"
            ResH = "768"
            Wbox.Enabled = False
            Hbox.Enabled = False
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    ''' <summary>
    ''' RB4 sets no ResW or ResH here, so those fields keep the last preset values until a save
    ''' reads the boxes.
    ''' </summary>
    Private Sub RB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB4.Click
        If RB4.Checked = True Then
            ' SaveConfig takes the width and height from the boxes while they are enabled.
            Wbox.Enabled = True
            Hbox.Enabled = True
        End If

        If LoadFinish = True Then
            SaveConfig()
        End If

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' The font colour is kept as its red, green and blue in Label71 to Label73. Cancel changes
        ' nothing.
        ColorDialog1.Color = PictureBox1.BackColor
        ' The dialog opens on the current colour, so clicking OK without a change keeps that
        ' colour.
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            ' R, G and B are bytes that VB turns into text on assignment. For example, a chosen
            ' colour of 255,128,0 gives the labels "255", "128" and "0".
            Label71.Text = ColorDialog1.Color.R
            Label72.Text = ColorDialog1.Color.G
            Label73.Text = ColorDialog1.Color.B
            PictureBox1.BackColor = ColorDialog1.Color

            ' The save happens only after OK and after the labels and swatch are updated, so the
            ' save sees the new colour.
            If LoadFinish = True Then
                SaveConfig()
            End If
        End If

    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        ' The marquee background colour, kept in Label74 to Label76 the same way.
        ColorDialog1.Color = PictureBox5.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            Label74.Text = ColorDialog1.Color.R
            Label75.Text = ColorDialog1.Color.G
            Label76.Text = ColorDialog1.Color.B
            ' The marquee swatch is updated after its three labels, just as for the font colour,
            ' so the two stay in step.
            PictureBox5.BackColor = ColorDialog1.Color

            If LoadFinish = True Then
                SaveConfig()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Appends the key names in a fixed order to whatever items the box already holds, so calling
    ''' it twice on one box lists every name twice.
    ''' </summary>
    Private Sub FillComboBox(ByRef cmb As ComboBox)
        With cmb
            ' Some labels appear twice, "-", "." and "/": once in the main keyboard run and once
            ' among the NumPad entries. The box's Text alone therefore can't tell those keys
            ' apart.
            .Items.Add("ESCAPE")
            .Items.Add("1")
            .Items.Add("2")
            .Items.Add("3")
            .Items.Add("4")
            .Items.Add("5")
            .Items.Add("6")
            .Items.Add("7")
            .Items.Add("8")
            .Items.Add("9")
            .Items.Add("0")
            .Items.Add("-")
            .Items.Add("=")
            .Items.Add("Backspace")
            .Items.Add("TAB")
            .Items.Add("Q")
            .Items.Add("W")
            .Items.Add("E")
            .Items.Add("R")
            .Items.Add("T")
            .Items.Add("Y")
            .Items.Add("U")
            .Items.Add("I")
            .Items.Add("O")
            .Items.Add("P")
            .Items.Add("[")
            .Items.Add("]")
            .Items.Add("Return/Enter")
            .Items.Add("Left Control")
            .Items.Add("A")
            .Items.Add("S")
            .Items.Add("D")
            .Items.Add("F")
            .Items.Add("G")
            .Items.Add("H")
            .Items.Add("J")
            .Items.Add("K")
            .Items.Add("L")
            .Items.Add(";")
            .Items.Add("'")
            .Items.Add("`")
            .Items.Add("Left Shift")
            .Items.Add("\")
            .Items.Add("Z")
            .Items.Add("X")
            .Items.Add("C")
            .Items.Add("V")
            .Items.Add("B")
            .Items.Add("N")
            .Items.Add("M")
            .Items.Add(",")
            .Items.Add(".")
            .Items.Add("/")
            .Items.Add("Right Shift")
            .Items.Add("*")
            .Items.Add("Left Alt/Menu")
            .Items.Add("Space")
            .Items.Add("F1")
            .Items.Add("F2")
            .Items.Add("F3")
            .Items.Add("F4")
            .Items.Add("F5")
            .Items.Add("F6")
            .Items.Add("F7")
            .Items.Add("F8")
            .Items.Add("F9")
            .Items.Add("F10")
            .Items.Add("NumLock")
            .Items.Add("Scroll Lock")
            .Items.Add("NumPad 7")
            .Items.Add("NumPad 8")
            .Items.Add("NumPad 9")
            .Items.Add("-")
            .Items.Add("NumPad 4")
            .Items.Add("NumPad 5")
            .Items.Add("NumPad 6")
            .Items.Add("+")
            .Items.Add("NumPad 1")
            .Items.Add("NumPad 2")
            .Items.Add("NumPad 3")
            .Items.Add("NumPad 0")
            .Items.Add(".")
            .Items.Add("F11")
            .Items.Add("F12")
            .Items.Add("Enter Keypad")
            .Items.Add("Right Control")
            .Items.Add("/")
            .Items.Add("Right(Alt / Menu")
            .Items.Add("Home")
            .Items.Add("Up Arrow")
            .Items.Add("Page Up")
            .Items.Add("Left Arrow")
            .Items.Add("Right Arrow")
            .Items.Add("End")
            .Items.Add("Down Arrow")
            .Items.Add("Next")
            .Items.Add("Insert")
            .Items.Add("Delete")
            .Items.Add("Left Windows Key")
            .Items.Add("Right Windows Key")
        End With

    End Sub

    Private Sub TreeView1_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterCheck
        ' This works on SelectedNode, which MouseDown or the check-all loops set just before
        ' Checked changes. Under Mono a checkbox click changes it before MouseDown runs, so the
        ' changed node is selected here too. Only top-level nodes are handled; a child's check
        ' changes nothing but the label refresh.
        TreeView1.SelectedNode = e.Node
        ' Only top-level game nodes are marked. Each one must have at least four children, because
        ' Nodes(0) to Nodes(3) are recoloured and fewer children would make the index fail.
        If TreeView1.SelectedNode.Parent Is Nothing Then
            If TreeView1.SelectedNode.Checked = True Then

                ' Checking adds a "*" and paints the node and its children blue. For example,
                ' "pacman" becomes "*pacman", and unchecking turns it back into "pacman".
                TreeView1.SelectedNode.Text = "*" + TreeView1.SelectedNode.Text
                TreeView1.SelectedNode.ForeColor = Drawing.Color.Blue
                TreeView1.SelectedNode.Nodes(0).ForeColor = Drawing.Color.Blue
                TreeView1.SelectedNode.Nodes(1).ForeColor = Drawing.Color.Blue
                TreeView1.SelectedNode.Nodes(2).ForeColor = Drawing.Color.Blue
                TreeView1.SelectedNode.Nodes(3).ForeColor = Drawing.Color.Blue

                ' Fnum counts checked games. This handler has no LoadFinish guard, so the count
                ' also grows as the load code checks nodes; only the save waits.
                Fnum += 1
            Else
                ' Substring(1) drops the first character without looking at it. That is correct
                ' only if this node was starred when it was checked, so a checked node must always
                ' carry the star.
                TreeView1.SelectedNode.Text = TreeView1.SelectedNode.Text.Substring(1)
                TreeView1.SelectedNode.ForeColor = Drawing.Color.Black
                TreeView1.SelectedNode.Nodes(0).ForeColor = Drawing.Color.Black
                TreeView1.SelectedNode.Nodes(1).ForeColor = Drawing.Color.Black
                TreeView1.SelectedNode.Nodes(2).ForeColor = Drawing.Color.Black
                TreeView1.SelectedNode.Nodes(3).ForeColor = Drawing.Color.Black

                ' For example, with Fnum at 3, unchecking a game gives 2 and the label "2 games
                ' available in favorites".
                Fnum -= 1
            End If
            ' SaveFav runs once for every node that changes. A Check All over 50 unchecked games
            ' saves 50 times.
            If LoadFinish = True Then
                SaveFav()
            End If

        End If
        ' The label refreshes on every AfterCheck, including changes to child nodes and changes
        ' made during loading.
        Label35.Text = Fnum.ToString & " games available in favorites"
    End Sub

    Private Sub TreeView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseDown
        ' Cursor.Position is in screen coordinates, so it is turned into the tree's client
        ' coordinates first. On empty space GetNodeAt returns Nothing and the selection is
        ' cleared.
        TreeView1.SelectedNode = TreeView1.GetNodeAt(TreeView1.PointToClient(Cursor.Position))
    End Sub


    Private Sub TreeView1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeView1.GotFocus
        StatusBar1.Text = "Clicking the + next to a rom name will give you 'clone of' information and the roms real name"
    End Sub

    Private Sub TreeView1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeView1.LostFocus
        StatusBar1.Text = ""
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        ' Expanding shows each game's child lines, such as the clone and real-name details the
        ' hint mentions.
        TreeView1.ExpandAll()


    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        TreeView1.CollapseAll()

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Only nodes that aren't checked yet are flipped. Each flip then gives exactly one
        ' AfterCheck, one star and one step of Fnum, and starred nodes aren't starred twice.
        For Each Node As TreeNode In TreeView1.Nodes
            TreeView1.SelectedNode = Node
            If Node.Checked = False Then
                Node.Checked = True
            End If
        Next Node
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Clears only the checked nodes, so each one loses its star once and Fnum falls by one per
        ' node.
        For Each Node As TreeNode In TreeView1.Nodes
            TreeView1.SelectedNode = Node
            If Node.Checked = True Then
                Node.Checked = False
            End If
        Next Node
    End Sub


    Private Sub TreeView2_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView2.AfterCheck
        ' The whole marking step waits for LoadFinish, so nodes the load code checks get no star,
        ' no colour change and no count.
        If LoadFinish = True Then
            TreeView2.SelectedNode = e.Node
            If TreeView2.SelectedNode.Parent Is Nothing Then


                ' This tree works the other way round: an unchecked category is the one that is
                ' marked, with a "*" and red, and it leaves the count. Each top-level node needs
                ' at least two children for Nodes(0) and Nodes(1).
                If TreeView2.SelectedNode.Checked = False Then
                    TreeView2.SelectedNode.Text = "*" + TreeView2.SelectedNode.Text
                    TreeView2.SelectedNode.ForeColor = Drawing.Color.Red
                    TreeView2.SelectedNode.Nodes(0).ForeColor = Drawing.Color.Red
                    TreeView2.SelectedNode.Nodes(1).ForeColor = Drawing.Color.Red
                    ' CNum counts enabled categories. For example, 10 drops to 9 when one is
                    ' unchecked, and the label reads "9 categories available in ultrastyle".
                    CNum -= 1
                Else
                    ' Re-checking drops the first character, which has to be the star added when
                    ' the node was unchecked.
                    TreeView2.SelectedNode.Text = TreeView2.SelectedNode.Text.Substring(1)
                    TreeView2.SelectedNode.ForeColor = Drawing.Color.Black
                    TreeView2.SelectedNode.Nodes(0).ForeColor = Drawing.Color.Black
                    TreeView2.SelectedNode.Nodes(1).ForeColor = Drawing.Color.Black
                    CNum += 1
                End If
                If LoadFinish = True Then
                    SaveCat()
                End If

            End If
        End If

        ' This runs outside the guard, so the label also refreshes during loading, while CNum
        ' still holds whatever the load code set.
        Label41.Text = CNum.ToString & " categories available in ultrastyle"
    End Sub

    Private Sub TreeView2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView2.MouseDown
        TreeView2.SelectedNode = TreeView2.GetNodeAt(TreeView2.PointToClient(Cursor.Position))
    End Sub

    Private Sub TreeView2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeView2.GotFocus
        StatusBar1.Text = "Double-Click a Category to display how many games you have in it, and how many of those are not clones."
    End Sub

    Private Sub TreeView2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeView2.LostFocus
        StatusBar1.Text = ""
    End Sub


    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        ' Check All and Clear All for categories do nothing while TreeView2 is disabled.
        If TreeView2.Enabled = True Then
            For Each Node As TreeNode In TreeView2.Nodes
                TreeView2.SelectedNode = Node
                If Node.Checked = False Then
                    Node.Checked = True
                End If
            Next Node
        End If
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        If TreeView2.Enabled = True Then
            For Each Node As TreeNode In TreeView2.Nodes
                TreeView2.SelectedNode = Node
                If Node.Checked = True Then
                    Node.Checked = False
                End If
            Next Node
            ' The message appears after every clear and changes no nodes. Zero enabled categories
            ' stays as set, and SaveCat has already run for each cleared node.
            MsgBox("You have removed ALL Categories!" & vbCrLf & "You have to have at least 1 category" & vbCrLf & "enabled")
        End If

    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' Works like the favourites' Expand All, but on the AutoPlay tree.
        TreeView3.ExpandAll()

    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click

        TreeView3.CollapseAll()

    End Sub

    ''' <summary>
    ''' Only unchecked nodes are flipped, so Ac rises by one per game added.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        For Each Node As TreeNode In TreeView3.Nodes
            TreeView3.SelectedNode = Node
            If Node.Checked = False Then
                Node.Checked = True
            End If
        Next Node
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        For Each Node As TreeNode In TreeView3.Nodes
            TreeView3.SelectedNode = Node
            If Node.Checked = True Then
                Node.Checked = False
            End If
        Next Node
    End Sub

    ''' <summary>
    ''' The AutoPlay pool follows the favourites pattern, but marked in green, with two children per
    ''' top-level node and the count kept in Ac. The marking also runs during loading; only
    ''' SaveAutoPlay waits for LoadFinish.
    ''' </summary>
    Private Sub TreeView3_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView3.AfterCheck
        TreeView3.SelectedNode = e.Node
        If TreeView3.SelectedNode.Parent Is Nothing Then
            If TreeView3.SelectedNode.Checked = True Then

                ' For example, checking "galaga" gives "*galaga" in green. With Ac at 4 this makes
                ' 5 and the label "5 games available for AutoPlay".
                TreeView3.SelectedNode.Text = "*" + TreeView3.SelectedNode.Text
                TreeView3.SelectedNode.ForeColor = Drawing.Color.Green
                TreeView3.SelectedNode.Nodes(0).ForeColor = Drawing.Color.Green
                TreeView3.SelectedNode.Nodes(1).ForeColor = Drawing.Color.Green
                Ac += 1
            Else
                ' Unchecking drops the first character, so the node must have been starred when it
                ' was checked.
                TreeView3.SelectedNode.Text = TreeView3.SelectedNode.Text.Substring(1)
                TreeView3.SelectedNode.ForeColor = Drawing.Color.Black
                TreeView3.SelectedNode.Nodes(0).ForeColor = Drawing.Color.Black
                TreeView3.SelectedNode.Nodes(1).ForeColor = Drawing.Color.Black

                Ac -= 1
            End If
            If LoadFinish = True Then
                SaveAutoPlay()
            End If

        End If
        ' Refreshed on every AfterCheck, child nodes included.
        Label51.Text = Ac.ToString & " games available for AutoPlay"
    End Sub

    Private Sub TreeView3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView3.MouseDown
        ' Selects the node under the pointer before a check changes, for the same reason as the
        ' other two trees.
        TreeView3.SelectedNode = TreeView3.GetNodeAt(TreeView3.PointToClient(Cursor.Position))
    End Sub


    Private Sub TreeView3_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeView3.GotFocus
        StatusBar1.Text = "Clicking the + next to a rom name will give you 'clone of' information and the roms real name"
    End Sub

    Private Sub TreeView3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeView3.LostFocus
        StatusBar1.Text = ""
    End Sub

    ''' <summary>
    ''' TextBox28 holds the entries for other programs, whose lines A to E the label hints below
    ''' describe. Each edit is written by SaveOther on every keystroke.
    ''' </summary>
    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged
        If LoadFinish = True Then
            SaveOther()
        End If
    End Sub

    ''' <summary>
    ''' MouseHover fires once the pointer rests on the label, and MouseLeave clears the hint, so
    ''' these hints show on hover instead of on focus.
    ''' </summary>
    Private Sub Label57_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label57.MouseHover
        StatusBar1.Text = "Line B: This name appears below the screenshot cube and on the marquee if you have no pic for the marquee"
    End Sub

    Private Sub Label57_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label57.MouseLeave
        StatusBar1.Text = ""
    End Sub

    Private Sub Label58_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label58.MouseHover
        StatusBar1.Text = "Line C: This is the filename that ultrastyle looks to for a screenshot and marquee file and adds a .jpg to the end"
    End Sub

    Private Sub Label58_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label58.MouseLeave
        StatusBar1.Text = ""
    End Sub

    Private Sub Label60_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label60.MouseHover
        StatusBar1.Text = "Line E: The EXE itself plus any command line switches"
    End Sub

    Private Sub Label60_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label60.MouseLeave
        StatusBar1.Text = ""
    End Sub

    ''' <summary>
    ''' Line A is only a divider between entries, so this hint says its text is ignored.
    ''' </summary>
    Private Sub Label61_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label61.MouseHover
        StatusBar1.Text = "Line A: Any text in this line is ignored, it's to help divide the EXEs"
    End Sub

    Private Sub Label61_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label61.MouseLeave
        StatusBar1.Text = ""
    End Sub

    ''' <summary>
    ''' Line D is the folder only; line E supplies the EXE and its switches.
    ''' </summary>
    Private Sub Label39_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label39.MouseHover
        StatusBar1.Text = "Line D: This is the full path to the EXE your trying to run. Do not include the EXE itself."
    End Sub

    Private Sub Label39_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label39.MouseLeave
        StatusBar1.Text = ""
    End Sub


    ''' <summary>
    ''' Process.Start with a plain string hands it to the shell, which opens it with the handler
    ''' registered for it, normally the default browser.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

        Process.Start("http://frontend-forum.example")

    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Handled the same way as the link above, through the shell's registered handler.
        Process.Start("www.frontend-downloads.example/frontend")

    End Sub
End Class
