''' <summary>
''' Walks the setup wizard. Button35 steps forward, and four steps reach the step showing GroupBox7
''' and GroupBox33. Button2, hidden on the first step, goes back to GroupBox32.
''' </summary>
Public Class WizardTests

    <Fact>
    Public Sub NextReachesTheCatverStepAndBackReturns()
        Using form = Open(StoredConfig())
            Assert.False(form.Button2.Visible)
            For i As Integer = 1 To 4
                form.Button35.PerformClick()
            Next
            Assert.True(form.GroupBox7.Visible)
            Assert.True(form.GroupBox33.Visible)
            Assert.False(form.GroupBox23.Visible)
            Assert.False(form.GroupBox32.Visible)

            form.Button2.PerformClick()
            Assert.True(form.GroupBox32.Visible)
            Assert.False(form.GroupBox7.Visible)
            Assert.True(form.Button2.Visible)
        End Using
    End Sub

End Class
