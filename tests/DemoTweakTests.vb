''' <summary>
''' Checks DemoTweak end to end through its menus, editor, checkboxes and shortcuts. Every test body
''' runs inside WithForm, which gives it a freshly shown form and an empty temporary folder.
''' OpenGame and OpenSettings build files with known bytes at fixed offsets and open them. Answer
''' presses a control and returns the texts of the message dialogs it closed. Game tests follow
''' bytes from the file into the twelve camera boxes, through the editor and Accept, and back to the
''' file on save. Settings tests follow a little-endian width and height the same way, and Boxes and
''' Editor snapshot the form's fields in a fixed order for whole-row comparisons.
''' </summary>
Public Class DemoTweakTests

    <Fact>
    Public Sub StartLocksTheEditorUntilAFileIsOpened()
        WithForm(
            Sub(form, folder)
                ' Before any file is opened, both save items, both editing groups and Accept are
                ' disabled, so nothing can be written to a file that was never read.
                Assert.False(form.SaveDEMOexeToolStripMenuItem.Enabled)
                Assert.False(form.SaveSETTINGSexeToolStripMenuItem.Enabled)
                Assert.False(form.GroupBoxGame.Enabled)
                Assert.False(form.GroupBoxSettings.Enabled)
                Assert.False(form.ButtonAccept.Enabled)
                ' Pitch Line is selected from the start, which is why the editor shows the Close
                ' boxes right after the game opens.
                Assert.Equal("Pitch Line", form.ComboBoxCamera.SelectedItem)
            End Sub)
    End Sub

    ' Game file: open

    <Fact>
    Public Sub OpenGameUnlocksTheEditorWithThePitchLineValues()
        WithForm(
            Sub(form, folder)
                ' The game file is 17417891 bytes long, one past the last camera offset 17417890,
                ' so every offset in GameBytes lies inside it.
                OpenGame(form, folder)

                ' These are the Pitch Line bytes 31-34 because that camera stays selected when the
                ' file loads.
                Assert.Equal({"31", "32", "33", "34"}, Editor(form))
                Assert.True(form.GroupBoxGame.Enabled)
                Assert.True(form.ButtonAccept.Enabled)
                Assert.True(form.SaveDEMOexeToolStripMenuItem.Enabled)
                ' The open item disables itself once the game loads.
                Assert.False(form.OpenPes2012demoexeToolStripMenuItem.Enabled)
                Assert.Equal("pes2012demo EXE loaded ...", form.lblLoadGame.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub OpenGameReadsEachOffsetIntoItsOwnBox()
        WithForm(
            Sub(form, folder)
                OpenGame(form, folder)

                ' Each of the thirteen offsets in GameBytes holds a distinct value, so two swapped
                ' offsets would show up as two values trading places here.
                Assert.Equal("45", form.TextBoxTime1.Text)
                Assert.Equal({"11", "12", "13", "14", "21", "22", "23", "24", "31", "32", "33", "34"}, Boxes(form))
            End Sub)
    End Sub

    ' Camera type and accept

    <Fact>
    Public Sub SwitchingCameraTypeShowsThatCamerasValues()
        WithForm(
            Sub(form, folder)
                OpenGame(form, folder)

                ' Changing the selection alone reloads the editor from that camera's boxes; no
                ' Accept is needed for reading.
                form.ComboBoxCamera.SelectedItem = "Long"
                Assert.Equal({"11", "12", "13", "14"}, Editor(form))
                form.ComboBoxCamera.SelectedItem = "Wide"
                Assert.Equal({"21", "22", "23", "24"}, Editor(form))
                form.ComboBoxCamera.SelectedItem = "Pitch Line"
                Assert.Equal({"31", "32", "33", "34"}, Editor(form))
            End Sub)
    End Sub

    <Fact>
    Public Sub AcceptPutsTheEditorIntoTheSelectedCamerasBoxes()
        WithForm(
            Sub(form, folder)
                OpenGame(form, folder)

                ' Accept returns the texts of the dialogs it closed, and exactly one confirmation
                ' is expected.
                Dim seen = Accept(form, "Pitch Line", 131, 132, 133, 134)

                ' Only the Close boxes change, while Long and Medium keep their file values 11-24.
                Assert.Equal({"11", "12", "13", "14", "21", "22", "23", "24", "131", "132", "133", "134"}, Boxes(form))
                Assert.Contains("Camera Settings changed...", Assert.Single(seen))
            End Sub)
    End Sub

    <Fact>
    Public Sub AcceptOfWideAndLongFillsTheMediumAndLongBoxes()
        WithForm(
            Sub(form, folder)
                OpenGame(form, folder)

                ' Wide fills the Medium boxes and Long fills the Long boxes, and the Close boxes
                ' keep 31-34 because Pitch Line was never accepted.
                Accept(form, "Wide", 121, 122, 123, 124)
                Accept(form, "Long", 111, 112, 113, 114)

                Assert.Equal({"111", "112", "113", "114", "121", "122", "123", "124", "31", "32", "33", "34"}, Boxes(form))
            End Sub)
    End Sub

    ' Game file: save

    <Fact>
    Public Sub SaveGameWritesTheCameraBytesInPlaceButNotTheAngles()
        WithForm(
            Sub(form, folder)
                Dim game As String = OpenGame(form, folder)
                ' The expected bytes come from the file as it was just loaded, so any change the
                ' save makes outside the camera offsets fails the comparison.
                Dim expected As Byte() = File.ReadAllBytes(game)
                Accept(form, "Pitch Line", 131, 132, 133, 134)

                Dim seen = Answer(AddressOf form.SaveDEMOexeToolStripMenuItem.PerformClick)

                ' Height, near and far go back to their read offsets, so those bytes become 131,
                ' 132 and 133. The angle byte at 17417890 keeps 34 because Set Angle is left
                ' unticked.
                expected(17417866) = 131
                expected(17417874) = 132
                expected(17417879) = 133
                Assert.Equal(expected, File.ReadAllBytes(game))
                Assert.Contains("Settings saved...", Assert.Single(seen))
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveGameWritesTheAnglesWhenSetAngleIsTicked()
        WithForm(
            Sub(form, folder)
                Dim game As String = OpenGame(form, folder)
                Dim expected As Byte() = File.ReadAllBytes(game)
                ' Height, near and far repeat the file's own values, so the angle byte is the only
                ' one that can differ and the checkbox's effect is isolated.
                Accept(form, "Pitch Line", 31, 32, 33, 134)
                ' The box is ticked after Accept, so its state is what the save reads.
                form.CheckBoxSetAngel.Checked = True

                Answer(AddressOf form.SaveDEMOexeToolStripMenuItem.PerformClick)

                expected(17417890) = 134
                Assert.Equal(expected, File.ReadAllBytes(game))
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveGameThrowsOnAValueThatIsNotAByte()
        WithForm(
            Sub(form, folder)
                OpenGame(form, folder)
                ' Clearing the editor text and accepting leaves a non-numeric value for the save
                ' to convert. That conversion throws through PerformClick into Assert.Throws.
                form.NumericUpDownHeight.Text = ""
                Answer(AddressOf form.ButtonAccept.PerformClick)

                Assert.Throws(Of InvalidCastException)(Sub() Answer(AddressOf form.SaveDEMOexeToolStripMenuItem.PerformClick))
            End Sub)
    End Sub

    <Fact>
    Public Sub ShortcutsReachTheGameItemsAndNotTheHiddenSettingsItems()
        WithForm(
            Sub(form, folder)
                Dim game As String = MakeFile(folder, "pes2012.exe", 17417891, GameBytes)
                ' With nothing loaded, Ctrl+O reaches the game open item, as the label confirms.
                Answer(Sub() Press(form, Keys.Control Or Keys.O), game)
                Assert.Equal("pes2012demo EXE loaded ...", form.lblLoadGame.Text)

                ' An all-zero settings file of the right length is offered to the second Ctrl+O.
                Dim settings As String = MakeFile(folder, "settings.exe", 674446, New Dictionary(Of Integer, Byte))
                Answer(Sub() Press(form, Keys.Control Or Keys.O), settings)
                ' The settings group stays disabled, so this press did not open the settings file.
                Assert.False(form.GroupBoxSettings.Enabled)
                ' Ctrl+S runs the game save and produces its single confirmation.
                Assert.Contains("Settings saved...", Assert.Single(Answer(Sub() Press(form, Keys.Control Or Keys.S))))
            End Sub)
        WithForm(
            Sub(form, folder)
                OpenSettings(form, folder, 1280, 1024)

                ' With only the settings file open, Ctrl+S brings up no dialog at all.
                Assert.Empty(Answer(Sub() Press(form, Keys.Control Or Keys.S)))
            End Sub)
    End Sub

    ' Settings file

    <Fact>
    Public Sub OpenSettingsReadsTheSizeAndMovesTheTrackbar()
        WithForm(
            Sub(form, folder)
                ' OpenSettings stores 1280 (0x0500) as bytes 00 05 and 1024 (0x0400) as 00 04 at
                ' the pair that is read.
                OpenSettings(form, folder, 1280, 1024)

                Assert.Equal("1280", form.TextBoxResolution1.Text)
                Assert.Equal("1024", form.TextBoxResolution2.Text)
                ' 1280 x 1024 is position 6 in the nine sizes listed by the trackbar test.
                Assert.Equal(6, form.TrackBarResolution.Value)
                Assert.True(form.GroupBoxSettings.Enabled)
                Assert.True(form.SaveSETTINGSexeToolStripMenuItem.Enabled)
                Assert.False(form.OpenSETTINGSexeToolStripMenuItem.Enabled)
                Assert.Equal("settings EXE loaded ...", form.lblLoadSettings.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub OpenSettingsWithAnUnlistedSizeLeavesTheTrackbar()
        WithForm(
            Sub(form, folder)
                ' The trackbar is moved first, so the test can see that a size missing from the
                ' list leaves it where it was.
                form.TrackBarResolution.Value = 2

                ' 1366 x 768 is not one of the nine trackbar sizes.
                OpenSettings(form, folder, 1366, 768)

                Assert.Equal(2, form.TrackBarResolution.Value)
                Assert.Equal("1366", form.TextBoxResolution1.Text)
                Assert.Equal("768", form.TextBoxResolution2.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub TrackbarPositionsSetTheLabelAndTheSize()
        ' An index in this array equals a trackbar position, from 0 to 8.
        Dim sizes As String() = {"800 x 600", "1024 x 768", "1152 x 864", "1280 x 720", "1280 x 768", "1280 x 960", "1280 x 1024", "1440 x 900", "1680 x 1050"}
        WithForm(
            Sub(form, folder)
                OpenSettings(form, folder, 800, 600)

                ' The file opens at 800 x 600, position 0. Stepping down from 8 makes every
                ' assignment a real change of value, with position 0 reached last after it has
                ' been left, so each step fires the change handler.
                For position As Integer = 8 To 0 Step -1
                    form.TrackBarResolution.Value = position
                    Assert.Equal(sizes(position), form.lblResolution.Text)
                    ' Each position also writes its width and height into the two size boxes,
                    ' which the settings save reads.
                    Assert.Equal(sizes(position), form.TextBoxResolution1.Text & " x " & form.TextBoxResolution2.Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub ManualResolutionSwitchesFromTheTrackbarToTheSizeBoxesForGood()
        WithForm(
            Sub(form, folder)
                OpenSettings(form, folder, 1280, 1024)

                form.CheckBoxResolutionManual.Checked = True

                Assert.False(form.TrackBarResolution.Enabled)
                Assert.True(form.TextBoxResolution1.Enabled)
                Assert.True(form.TextBoxResolution2.Enabled)
                ' The checkbox disables itself, so manual mode cannot be switched off again on
                ' this form.
                Assert.False(form.CheckBoxResolutionManual.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveSettingsWritesTheSizeLittleEndianAtAllThreePairs()
        WithForm(
            Sub(form, folder)
                Dim settings As String = OpenSettings(form, folder, 1280, 1024)
                Dim expected As Byte() = File.ReadAllBytes(settings)
                ' Manual mode enables the size boxes, so the typed size is what gets saved.
                form.CheckBoxResolutionManual.Checked = True
                form.TextBoxResolution1.Text = "1600"
                form.TextBoxResolution2.Text = "900"

                Dim seen = Answer(AddressOf form.SaveSETTINGSexeToolStripMenuItem.PerformClick)

                ' 1600 is 0x0640 and 900 is 0x0384, stored low byte first: the width at each
                ' pair's offset and the height four bytes on. The placeholder bytes 1-8 at the two
                ' write-only pairs are overwritten too.
                For Each offset As Integer In {674240, 674304, 674440}
                    expected(offset) = &H40 : expected(offset + 1) = &H6
                    expected(offset + 4) = &H84 : expected(offset + 5) = &H3
                Next
                Assert.Equal(expected, File.ReadAllBytes(settings))
                Assert.Contains("Settings saved...", Assert.Single(seen))
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveSettingsWithASizeThatIsNotANumberWritesNothingAndLetsTheFileGo()
        WithForm(
            Sub(form, folder)
                Dim settings As String = OpenSettings(form, folder, 1280, 1024)
                Dim expected As Byte() = File.ReadAllBytes(settings)
                form.CheckBoxResolutionManual.Checked = True
                form.TextBoxResolution1.Text = "1600"
                ' The letters O in 9OO make the height not a number.
                form.TextBoxResolution2.Text = "9OO"

                Assert.Throws(Of InvalidCastException)(Sub() Answer(AddressOf form.SaveSETTINGSexeToolStripMenuItem.PerformClick))

                ' Opening with FileShare.None succeeds only if the form no longer holds the file
                ' after the failed save.
                File.Open(settings, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
                ' The bytes are unchanged, so not even the valid width was written before the
                ' throw.
                Assert.Equal(expected, File.ReadAllBytes(settings))
            End Sub)
    End Sub

    ' Dialogs and close

    <Fact>
    Public Sub ReadmeTellsHowToUseTheProgram()
        WithForm(
            Sub(form, folder)
                Dim seen = Answer(AddressOf form.ReadmeToolStripMenuItem.PerformClick)

                ' Exactly one dialog opens, and its text must describe both the open and the save
                ' steps for the game.
                Assert.Contains("Menu > open ( Game )", Assert.Single(seen))
                Assert.Contains("Menu > save ( Game )", seen(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheTitleVersionAndCopyright()
        WithForm(
            Sub(form, folder)
                Dim seen = Answer(AddressOf form.AboutToolStripMenuItem.PerformClick)

                ' The expected texts are read from the form itself, so the about dialog must match
                ' the form's title, version label and status text.
                Assert.Contains(form.Text, Assert.Single(seen))
                Assert.Contains(form.lblVersion.Text, seen(0))
                Assert.Contains(form.ToolStripStatusLabel1.Text, seen(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub CloseEndsTheProgram()
        WithForm(
            Sub(form, folder)
                form.CloseToolStripMenuItem.PerformClick()

                ' Closing from the menu must dispose the form before the test body returns.
                Assert.True(form.IsDisposed)
            End Sub)
    End Sub

    ' Match time and penalty

    <Fact>
    Public Sub MatchTimeAndPenaltyBoxesStayInStep()
        WithForm(
            Sub(form, folder)
                form.TextBoxTime1.Text = "60"
                ' Typing 60 selects the matching entry, and picking index 11 writes 90 back, so
                ' the box and the list follow each other in both directions.
                Assert.Equal("60 Minutes", form.ComboBoxTime.Text)
                form.ComboBoxTime.SelectedIndex = 11
                Assert.Equal("90", form.TextBoxTime1.Text)

                form.CheckBoxPenalty.Checked = True
                ' The checkbox text and the penalty box move together: ticked gives No ... and 0,
                ' unticked gives Yes ... and 1.
                Assert.Equal({"No ...", "0"}, {form.CheckBoxPenalty.Text, form.TextBoxPenalty.Text})
                form.CheckBoxPenalty.Checked = False
                Assert.Equal({"Yes ...", "1"}, {form.CheckBoxPenalty.Text, form.TextBoxPenalty.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub UnlistedMatchTimeLeavesTheComboBox()
        WithForm(
            Sub(form, folder)
                form.ComboBoxTime.SelectedIndex = 2

                form.TextBoxTime1.Text = "50"

                ' 50 matches no entry, so the list keeps the 15 Minutes chosen at index 2 instead
                ' of clearing.
                Assert.Equal("15 Minutes", form.ComboBoxTime.Text)
            End Sub)
    End Sub

    ' Height, near, far and angle of Long, Wide (the Medium boxes) and Pitch Line (the Close boxes).
    Private Shared Function Boxes(form As DemoTweak) As String()
        ' The order follows the tens digit of the GameBytes values, so a freshly opened file reads
        ' 11-14, 21-24, 31-34 here.
        Return {form.TextBoxNormalLongHeight.Text, form.TextBoxNormalLongNear.Text, form.TextBoxNormalLongFar.Text, form.TextBoxAngleLong.Text,
                form.TextBoxNormalMediumHeight.Text, form.TextBoxNormalMediumNear.Text, form.TextBoxNormalMediumFar.Text, form.TextBoxAngleMedium.Text,
                form.TextBoxNormalCloseHeight.Text, form.TextBoxNormalCloseNear.Text, form.TextBoxNormalCloseFar.Text, form.TextBoxAngleClose.Text}
    End Function

    Private Shared Function Editor(form As DemoTweak) As String()
        ' The editor is read through Text rather than Value, so assertions compare the shown
        ' strings the same way Boxes reads the text boxes.
        Return {form.NumericUpDownHeight.Text, form.NumericUpDownNear.Text, form.NumericUpDownFar.Text, form.NumericUpDownCameraAngel.Text}
    End Function

End Class
