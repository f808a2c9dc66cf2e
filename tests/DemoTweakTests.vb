Public Class DemoTweakTests

    <Fact>
    Public Sub StartLocksTheEditorUntilAFileIsOpened()
        Using form As New DemoTweak
            form.Show()

            Assert.False(form.SaveDEMOexeToolStripMenuItem.Enabled)
            Assert.False(form.SaveSETTINGSexeToolStripMenuItem.Enabled)
            Assert.False(form.GroupBoxGame.Enabled)
            Assert.False(form.GroupBoxSettings.Enabled)
            Assert.False(form.ButtonAccept.Enabled)
            Assert.Equal("Pitch Line", form.ComboBoxCamera.SelectedItem)
        End Using
    End Sub

End Class
