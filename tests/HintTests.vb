''' <summary>
''' Checks that giving focus to a settings control puts the start of its hint in StatusBar1, and
''' that moving focus to ListBox1 clears it. Each case first selects the ListBox1 section holding
''' the control, since a control on a hidden group cannot take focus. The DoEvents calls let the
''' focus handlers run before the status bar is read.
''' </summary>
Public Class HintTests

    <Fact>
    Public Sub FocusShowsTheControlsHintAndLeavingClearsIt()
        Using form = Open(StoredConfig())
            form.TabControl1.SelectedTab = form.TabPage1
            Dim cases As New List(Of Tuple(Of String, Control, String)) From {
                Tuple.Create("Controls", CType(form.ComboBox2, Control), "Choose the key on your controls"),
                Tuple.Create("Paths", CType(form.TextBox26, Control), "This is the folder of MP3s"),
                Tuple.Create("Sound", CType(form.TextBox22, Control), "Event Sounds all share this volume level")}
            For Each c In cases
                form.ListBox1.SelectedItem = c.Item1
                Application.DoEvents()
                c.Item2.Focus()
                Application.DoEvents()
                Assert.StartsWith(c.Item3, form.StatusBar1.Text)
                form.ListBox1.Focus()
                Application.DoEvents()
                Assert.Equal("", form.StatusBar1.Text)
            Next
        End Using
    End Sub

End Class
