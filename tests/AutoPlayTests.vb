''' <summary>
''' Checks that ticking CheckBox3 writes 1, and unticking writes 0, as AutoPlay.txt's first entry,
''' keeps the minutes entry at 5, and enables TextBox15 only while the box is ticked.
''' </summary>
Public Class AutoPlayTests

    <Fact>
    Public Sub EnabledBoxSwitchesAutoPlayAndTheMinutesBox()
        Using form = Open(StoredConfig())
            form.TabControl1.SelectedTab = form.TabPage3
            UserClick(form.CheckBox3)
            Assert.Equal({"1", "5"}, Saved("AutoPlay.txt"))
            Assert.True(form.TextBox15.Enabled)

            UserClick(form.CheckBox3)
            Assert.Equal({"0", "5"}, Saved("AutoPlay.txt"))
            Assert.False(form.TextBox15.Enabled)
        End Using
    End Sub

End Class
