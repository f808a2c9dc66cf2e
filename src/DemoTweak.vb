' Reads and patches bytes at fixed positions in two executables. One executable supplies camera
' and match-time bytes, and the other supplies two 16-bit resolution values. Text boxes hold the
' shared state: change handlers mirror them into a trackbar, combo boxes and NumericUpDown
' editors, and ButtonAccept copies editor values back into the boxes of the selected camera. Each
' save handler reopens the path stored by its open handler and writes the box contents at the same
' positions. A file must therefore be opened through its menu item before its save item is
' enabled, and nothing reaches disk until a save item is clicked.
Imports System.IO

Public Class DemoTweak

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' Application.Exit closes every open form of the application, not only this one, and ends
        ' the message loop.
        Application.Exit()

    End Sub

    ' Demo Tweak Laden

    Private Sub DemoTweak_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both save items start disabled because each save reopens the file named in a path box,
        ' which only the matching open handler fills.
        SaveDEMOexeToolStripMenuItem.Enabled = False
        SaveSETTINGSexeToolStripMenuItem.Enabled = False

        ' Width and height start read-only, and only CheckBoxResolutionManual makes them editable.
        TextBoxResolution1.BackColor = Color.Yellow
        TextBoxResolution1.Enabled = False
        TextBoxResolution2.BackColor = Color.Yellow
        TextBoxResolution2.Enabled = False
        ' The editing groups stay closed until a file has been read successfully.
        GroupBoxGame.Enabled = False
        GroupBoxSettings.Enabled = False

        ' Pitch Line is the starting camera, so the Close-group TextChanged handlers copy freshly
        ' read values into the NumericUpDown editors.
        ComboBoxCamera.Text = "Pitch Line"

        NumericUpDownFar.BackColor = Color.Yellow
        NumericUpDownHeight.BackColor = Color.Yellow
        NumericUpDownNear.BackColor = Color.Yellow
        ' Accept stays off until either executable has been read.
        ButtonAccept.Enabled = False

        NumericUpDownCameraAngel.BackColor = Color.Yellow

    End Sub


    Private Sub PesonlinedeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PesonlinedeToolStripMenuItem.Click

        ' Process.Start with a web address opens it in the default browser; the next two link
        ' items work the same way.
        System.Diagnostics.Process.Start("http://www.pes-online.de")

    End Sub

    Private Sub PescornernetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PescornernetToolStripMenuItem.Click

        System.Diagnostics.Process.Start("http://pescorner.net")

    End Sub

    Private Sub ModdingwaycomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModdingwaycomToolStripMenuItem.Click

        System.Diagnostics.Process.Start("http://moddingway.com")

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        ' ShowDialog shows the other form modally, so this form waits until it closes.
        about.ShowDialog()

    End Sub
  


    'Resolution von demo
    Private Sub TrackBarResolution_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarResolution.Scroll

        ' Positions 0 to 8 match TrackBarResolution.Maximum = 8. The same index-to-size table
        ' appears in TrackBarResolution_ValueChanged and TextBoxSummeResolution_TextChanged and
        ' must stay in step.
        If TrackBarResolution.Value = 0 Then
            lblResolution.Text = "800 x 600"
        End If

        If TrackBarResolution.Value = 1 Then
            lblResolution.Text = "1024 x 768"
        End If

        If TrackBarResolution.Value = 2 Then
            lblResolution.Text = "1152 x 864"
        End If

        If TrackBarResolution.Value = 3 Then
            lblResolution.Text = "1280 x 720"
        End If

        If TrackBarResolution.Value = 4 Then
            lblResolution.Text = "1280 x 768"
        End If

        If TrackBarResolution.Value = 5 Then
            lblResolution.Text = "1280 x 960"
        End If

        If TrackBarResolution.Value = 6 Then
            lblResolution.Text = "1280 x 1024"
        End If

        If TrackBarResolution.Value = 7 Then
            lblResolution.Text = "1440 x 900"
        End If

        If TrackBarResolution.Value = 8 Then
            lblResolution.Text = "1680 x 1050"
        End If

    End Sub

    ''' <summary>
    ''' Runs whenever Value actually changes, whether the user drags the bar or code sets Value.
    ''' Besides the label, it fills the width and height boxes that the settings save converts and
    ''' writes. For example, Value 6 gives 1280 and 1024. Setting Value to the number it already
    ''' holds raises no event, so the boxes keep their text.
    ''' </summary>
    Private Sub TrackBarResolution_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarResolution.ValueChanged


        If TrackBarResolution.Value = 0 Then

            lblResolution.Text = "800 x 600"
            TextBoxResolution1.Text = "800"
            TextBoxResolution2.Text = "600"

        End If

        If TrackBarResolution.Value = 1 Then
            lblResolution.Text = "1024 x 768"
            TextBoxResolution1.Text = "1024"
            TextBoxResolution2.Text = "768"
        End If

        If TrackBarResolution.Value = 2 Then
            lblResolution.Text = "1152 x 864"
            TextBoxResolution1.Text = "1152"
            TextBoxResolution2.Text = "864"
        End If

        If TrackBarResolution.Value = 3 Then
            lblResolution.Text = "1280 x 720"
            TextBoxResolution1.Text = "1280"
            TextBoxResolution2.Text = "720"
        End If

        If TrackBarResolution.Value = 4 Then
            lblResolution.Text = "1280 x 768"
            TextBoxResolution1.Text = "1280"
            TextBoxResolution2.Text = "768"
        End If

        If TrackBarResolution.Value = 5 Then
            lblResolution.Text = "1280 x 960"
            TextBoxResolution1.Text = "1280"
            TextBoxResolution2.Text = "960"
        End If

        If TrackBarResolution.Value = 6 Then
            lblResolution.Text = "1280 x 1024"
            TextBoxResolution1.Text = "1280"
            TextBoxResolution2.Text = "1024"
        End If

        If TrackBarResolution.Value = 7 Then
            lblResolution.Text = "1440 x 900"
            TextBoxResolution1.Text = "1440"
            TextBoxResolution2.Text = "900"
        End If

        If TrackBarResolution.Value = 8 Then
            lblResolution.Text = "1680 x 1050"
            TextBoxResolution1.Text = "1680"
            TextBoxResolution2.Text = "1050"
        End If


    End Sub

    'PES Settings laden
    Private Sub OpenSETTINGSexeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenSETTINGSexeToolStripMenuItem.Click


        ' The filter admits only a file named settings.exe, and FileName preselects it.
        Dim dlgOeffnen As New OpenFileDialog

        dlgOeffnen.Filter = "exe-File (settings.exe)|settings.exe"
        dlgOeffnen.FileName = "settings.exe" 'deklariert den Dateinamen
        dlgOeffnen.Title = "Datei Öffnen"    'deklariert einen Titel

        ' Cancelling the dialog leaves every control as it was.
        If dlgOeffnen.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' The save handler reopens the file from this text, so the read and the write act on
            ' the same path.
            TextBoxPfadSettings.Text = dlgOeffnen.FileName

            '----------------------------------------------------------------------------------------------
            'Nur zum Checken
            Dim br As System.IO.BinaryReader = New System.IO.BinaryReader(dlgOeffnen.OpenFile, System.Text.Encoding.UTF8)

            ' OpenFile opens the chosen file read-only. ReadInt16 takes two bytes, low byte first,
            ' and the Short is turned into decimal text on assignment. A file too short for these
            ' positions throws EndOfStreamException here, before any control is enabled.
            br.BaseStream.Position = 674240 'Position angeben an der das Byte liegt
            TextBoxResolution1.Text = br.ReadInt16

            br.BaseStream.Position = 674244 'Position angeben an der das Byte liegt
            TextBoxResolution2.Text = br.ReadInt16

            ' Closing the reader releases the file so the save handler can open it for writing
            ' later.
            br.Close()

            GroupBoxSettings.Enabled = True
            SaveSETTINGSexeToolStripMenuItem.Enabled = True
            ' The open item disables itself, so one settings file is loaded per run.
            OpenSETTINGSexeToolStripMenuItem.Enabled = False
            ButtonAccept.Enabled = True

            ' Plus on two strings concatenates, so 1280 and 1024 give "12801024", which the
            ' TextChanged handler below turns into trackbar position 6.
            TextBoxSummeResolution.Text = TextBoxResolution1.Text + TextBoxResolution2.Text

            lblLoadSettings.Text = "settings EXE loaded ..."

        End If

    End Sub


    ''' <summary>
    ''' Turns the concatenated width-and-height key into a trackbar index; for example "1440900"
    ''' selects 7.
    ''' </summary>
    Private Sub TextBoxSummeResolution_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSummeResolution.TextChanged


        ' A size not listed here leaves the trackbar where it was, and the width and height boxes
        ' keep the values read from the file. Setting Value raises TrackBarResolution_ValueChanged,
        ' which writes the same numbers back into the boxes.
        If TextBoxSummeResolution.Text = "800600" Then

            TrackBarResolution.Value = 0


        End If

        If TextBoxSummeResolution.Text = "1024768" Then

            TrackBarResolution.Value = 1

        End If

        If TextBoxSummeResolution.Text = "1152864" Then

            TrackBarResolution.Value = 2

        End If

        If TextBoxSummeResolution.Text = "1280720" Then

            TrackBarResolution.Value = 3

        End If

        If TextBoxSummeResolution.Text = "1280768" Then

            TrackBarResolution.Value = 4

        End If

        If TextBoxSummeResolution.Text = "1280960" Then

            TrackBarResolution.Value = 5

        End If

        If TextBoxSummeResolution.Text = "12801024" Then

            TrackBarResolution.Value = 6

        End If

        If TextBoxSummeResolution.Text = "1440900" Then

            TrackBarResolution.Value = 7

        End If

        If TextBoxSummeResolution.Text = "16801050" Then

            TrackBarResolution.Value = 8

        End If


    End Sub


    ''' <summary>
    ''' Reacts to any change of Checked, so the first click switches to manual entry for good. The
    ''' checkbox disables itself, and no handler here enables the trackbar again. From then on the
    ''' typed width and height are what the settings save writes.
    ''' </summary>
    Private Sub CheckBoxResolutionManual_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxResolutionManual.CheckedChanged

        TrackBarResolution.Enabled = False
        TextBoxResolution1.Enabled = True
        TextBoxResolution2.Enabled = True
        CheckBoxResolutionManual.Enabled = False

    End Sub

    'demo laden und werte auslesen
    Private Sub OpenPes2012demoexeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenPes2012demoexeToolStripMenuItem.Click


        Dim dlgOeffnen As New OpenFileDialog

        ' Follows the same pattern as the settings open, keyed to a different file name.
        dlgOeffnen.Filter = "exe-File (pes2012.exe)|pes2012.exe"
        dlgOeffnen.FileName = "pes2012.exe" 'deklariert den Dateinamen
        dlgOeffnen.Title = "Datei Öffnen"    'deklariert einen Titel

        If dlgOeffnen.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' The demo save reopens the file from this path.
            TextBoxPfad.Text = dlgOeffnen.FileName

            '----------------------------------------------------------------------------------------------
            'Nur zum Checken
            Dim br As System.IO.BinaryReader = New System.IO.BinaryReader(dlgOeffnen.OpenFile, System.Text.Encoding.UTF8)

            br.BaseStream.Position = 9905194 'Position angeben an der das Byte liegt
            ' ReadByte returns one unsigned byte from 0 to 255, shown as decimal text.
            ' TextBoxTime1_TextChanged then picks the matching ComboBoxTime entry.
            TextBoxTime1.Text = br.ReadByte()

            'Kamera Liste
            br.BaseStream.Position = 17417714 'Position angeben an der das Byte liegt
            ' Camera bytes come in three groups of height, near and far, starting at 17417714,
            ' 17417790 and 17417866, which are 76 bytes apart. Within a group, near is 8 bytes and
            ' far is 13 bytes after height. While Pitch Line is selected, filling the Close group
            ' also fills the editors.
            TextBoxNormalLongHeight.Text = br.ReadByte()

            br.BaseStream.Position = 17417722 'Position angeben an der das Byte liegt
            TextBoxNormalLongNear.Text = br.ReadByte()

            br.BaseStream.Position = 17417727 'Position angeben an der das Byte liegt
            TextBoxNormalLongFar.Text = br.ReadByte()

            br.BaseStream.Position = 17417790 'Position angeben an der das Byte liegt
            TextBoxNormalMediumHeight.Text = br.ReadByte()

            br.BaseStream.Position = 17417798 'Position angeben an der das Byte liegt
            TextBoxNormalMediumNear.Text = br.ReadByte()

            br.BaseStream.Position = 17417803 'Position angeben an der das Byte liegt
            TextBoxNormalMediumFar.Text = br.ReadByte()

            br.BaseStream.Position = 17417866 'Position angeben an der das Byte liegt
            TextBoxNormalCloseHeight.Text = br.ReadByte()

            br.BaseStream.Position = 17417874 'Position angeben an der das Byte liegt
            TextBoxNormalCloseNear.Text = br.ReadByte()

            br.BaseStream.Position = 17417879 'Position angeben an der das Byte liegt
            TextBoxNormalCloseFar.Text = br.ReadByte()

            br.BaseStream.Position = 17417890 'Position angeben an der das Byte liegt
            ' Each angle byte sits 24 bytes after its group's height byte: 17417866 + 24 =
            ' 17417890 for Close, 17417814 for Medium and 17417738 for Long.
            TextBoxAngleClose.Text = br.ReadByte()

            br.BaseStream.Position = 17417814 'Position angeben an der das Byte liegt
            TextBoxAngleMedium.Text = br.ReadByte()

            br.BaseStream.Position = 17417738 'Position angeben an der das Byte liegt
            TextBoxAngleLong.Text = br.ReadByte()

            br.Close()

            SaveDEMOexeToolStripMenuItem.Enabled = True
            ' As with the settings file, the open item disables itself after one load.
            OpenPes2012demoexeToolStripMenuItem.Enabled = False
            GroupBoxGame.Enabled = True
            ButtonAccept.Enabled = True

            lblLoadGame.Text = "pes2012demo EXE loaded ..."

        End If


    End Sub


    Private Sub TextBoxNormalCloseHeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNormalCloseHeight.TextChanged

        ' The Close value reaches the editor only while Pitch Line is selected, which keeps the
        ' editor on the chosen camera's group.
        If ComboBoxCamera.Text = "Pitch Line" Then
            NumericUpDownHeight.Text = TextBoxNormalCloseHeight.Text
        End If

    End Sub

    Private Sub TextBoxNormalCloseNear_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNormalCloseNear.TextChanged

        If ComboBoxCamera.Text = "Pitch Line" Then
            NumericUpDownNear.Text = TextBoxNormalCloseNear.Text
        End If

    End Sub

    Private Sub TextBoxNormalCloseFar_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNormalCloseFar.TextChanged

        If ComboBoxCamera.Text = "Pitch Line" Then
            NumericUpDownFar.Text = TextBoxNormalCloseFar.Text
        End If

    End Sub


    Private Sub TextBoxTime1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxTime1.TextChanged

        ' Text matching none of these values, such as a byte of 7, leaves ComboBoxTime unchanged.
        ' When ComboBoxTime.Text already names the same entry, the selected index does not change
        ' and ComboBoxTime_SelectedIndexChanged does not run again.
        If TextBoxTime1.Text = "5" Then
            ComboBoxTime.Text = "5 Minutes"
        End If
        If TextBoxTime1.Text = "10" Then
            ComboBoxTime.Text = "10 Minutes"
        End If
        If TextBoxTime1.Text = "15" Then
            ComboBoxTime.Text = "15 Minutes"
        End If
        If TextBoxTime1.Text = "20" Then
            ComboBoxTime.Text = "20 Minutes"
        End If
        If TextBoxTime1.Text = "25" Then
            ComboBoxTime.Text = "25 Minutes"
        End If
        If TextBoxTime1.Text = "30" Then
            ComboBoxTime.Text = "30 Minutes"
        End If
        If TextBoxTime1.Text = "35" Then
            ComboBoxTime.Text = "35 Minutes"
        End If
        If TextBoxTime1.Text = "40" Then
            ComboBoxTime.Text = "40 Minutes"
        End If
        If TextBoxTime1.Text = "45" Then
            ComboBoxTime.Text = "45 Minutes"
        End If
        If TextBoxTime1.Text = "60" Then
            ComboBoxTime.Text = "60 Minutes"
        End If
        If TextBoxTime1.Text = "75" Then
            ComboBoxTime.Text = "75 Minutes"
        End If
        If TextBoxTime1.Text = "90" Then
            ComboBoxTime.Text = "90 Minutes"
        End If


    End Sub

    ''' <summary>
    ''' Loads the chosen camera group into the four editors: Pitch Line reads the Close boxes, Wide
    ''' reads the Medium boxes and Long reads the Long boxes. Combo text matching none of these
    ''' leaves the editors as they were.
    ''' </summary>
    Private Sub ComboBoxCamera_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCamera.SelectedIndexChanged

        If ComboBoxCamera.Text = "Pitch Line" Then
            NumericUpDownHeight.Text = TextBoxNormalCloseHeight.Text
            NumericUpDownNear.Text = TextBoxNormalCloseNear.Text
            NumericUpDownFar.Text = TextBoxNormalCloseFar.Text
            NumericUpDownCameraAngel.Text = TextBoxAngleClose.Text

        End If

        If ComboBoxCamera.Text = "Wide" Then
            NumericUpDownHeight.Text = TextBoxNormalMediumHeight.Text
            NumericUpDownNear.Text = TextBoxNormalMediumNear.Text
            NumericUpDownFar.Text = TextBoxNormalMediumFar.Text
            NumericUpDownCameraAngel.Text = TextBoxAngleMedium.Text
        End If

        If ComboBoxCamera.Text = "Long" Then
            NumericUpDownHeight.Text = TextBoxNormalLongHeight.Text
            NumericUpDownNear.Text = TextBoxNormalLongNear.Text
            NumericUpDownFar.Text = TextBoxNormalLongFar.Text
            NumericUpDownCameraAngel.Text = TextBoxAngleLong.Text
        End If


    End Sub

    Private Sub ComboBoxTime_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTime.SelectedIndexChanged

        ' This is the reverse of the table in TextBoxTime1_TextChanged. Steps of 5 end at 45
        ' (index 8), after which come 60, 75 and 90 at indexes 9 to 11.
        If ComboBoxTime.SelectedIndex = 0 Then
            TextBoxTime1.Text = "5"
        End If

        If ComboBoxTime.SelectedIndex = 1 Then
            TextBoxTime1.Text = "10"
        End If

        If ComboBoxTime.SelectedIndex = 2 Then
            TextBoxTime1.Text = "15"
        End If

        If ComboBoxTime.SelectedIndex = 3 Then
            TextBoxTime1.Text = "20"
        End If

        If ComboBoxTime.SelectedIndex = 4 Then
            TextBoxTime1.Text = "25"
        End If

        If ComboBoxTime.SelectedIndex = 5 Then
            TextBoxTime1.Text = "30"
        End If

        If ComboBoxTime.SelectedIndex = 6 Then
            TextBoxTime1.Text = "35"
        End If

        If ComboBoxTime.SelectedIndex = 7 Then
            TextBoxTime1.Text = "40"
        End If

        If ComboBoxTime.SelectedIndex = 8 Then
            TextBoxTime1.Text = "45"
        End If

        If ComboBoxTime.SelectedIndex = 9 Then
            TextBoxTime1.Text = "60"
        End If

        If ComboBoxTime.SelectedIndex = 10 Then
            TextBoxTime1.Text = "75"
        End If

        If ComboBoxTime.SelectedIndex = 11 Then
            TextBoxTime1.Text = "90"
        End If

    End Sub

    Private Sub ButtonAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAccept.Click


        ' Does the reverse of ComboBoxCamera_SelectedIndexChanged, copying the four editors into
        ' the selected group's boxes. The new values live only in those boxes until the demo save
        ' writes them.
        If ComboBoxCamera.Text = "Pitch Line" Then

            ' Writing the Close boxes fires their TextChanged handlers, which put the same text
            ' back into the editors, so nothing changes there.
            TextBoxNormalCloseHeight.Text = NumericUpDownHeight.Text
            TextBoxNormalCloseNear.Text = NumericUpDownNear.Text
            TextBoxNormalCloseFar.Text = NumericUpDownFar.Text


            TextBoxAngleClose.Text = NumericUpDownCameraAngel.Text

        End If


        If ComboBoxCamera.Text = "Wide" Then

            TextBoxNormalMediumHeight.Text = NumericUpDownHeight.Text
            TextBoxNormalMediumNear.Text = NumericUpDownNear.Text
            TextBoxNormalMediumFar.Text = NumericUpDownFar.Text


            TextBoxAngleMedium.Text = NumericUpDownCameraAngel.Text


        End If

        If ComboBoxCamera.Text = "Long" Then

            TextBoxNormalLongHeight.Text = NumericUpDownHeight.Text
            TextBoxNormalLongNear.Text = NumericUpDownNear.Text
            TextBoxNormalLongFar.Text = NumericUpDownFar.Text


            TextBoxAngleLong.Text = NumericUpDownCameraAngel.Text

        End If

        MessageBox.Show("Camera Settings changed..." & vbLf & "Do not forget to save your EXE to apply the change !", "Done...", MessageBoxButtons.OK)

    End Sub

    Private Sub SaveDEMOexeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveDEMOexeToolStripMenuItem.Click


        'Kamera Liste
        Dim ExeFile As New IO.BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))

        ExeFile.BaseStream.Position = 17417714 'Position angeben an der das Byte liegt
        ' CType turns the text into a Byte and throws for text that is not a number or falls
        ' outside 0 to 255. Here the conversions run after the file is opened, so a bad value
        ' stops the method partway through the writes.
        ExeFile.Write(CType(TextBoxNormalLongHeight.Text, Byte))

        ExeFile.BaseStream.Position = 17417722 'Position angeben an der das Byte liegt
        ExeFile.Write(CType(TextBoxNormalLongNear.Text, Byte))

        ExeFile.BaseStream.Position = 17417727 'Position angeben an der das Byte liegt
        ExeFile.Write(CType(TextBoxNormalLongFar.Text, Byte))


        ExeFile.BaseStream.Position = 17417790 'Position angeben an der das Byte liegt
        ExeFile.Write(CType(TextBoxNormalMediumHeight.Text, Byte))

        ExeFile.BaseStream.Position = 17417798 'Position angeben an der das Byte liegt
        ExeFile.Write(CType(TextBoxNormalMediumNear.Text, Byte))

        ExeFile.BaseStream.Position = 17417803 'Position angeben an der das Byte liegt
        ExeFile.Write(CType(TextBoxNormalMediumFar.Text, Byte))


        ExeFile.BaseStream.Position = 17417866 'Position angeben an der das Byte liegt
        ExeFile.Write(CType(TextBoxNormalCloseHeight.Text, Byte))

        ExeFile.BaseStream.Position = 17417874 'Position angeben an der das Byte liegt
        ExeFile.Write(CType(TextBoxNormalCloseNear.Text, Byte))

        ExeFile.BaseStream.Position = 17417879 'Position angeben an der das Byte liegt
        ExeFile.Write(CType(TextBoxNormalCloseFar.Text, Byte))
        '-------------------------------------------------------------------------------------------------
        'Kamera Angle 

        If CheckBoxSetAngel.Checked Then
            ' Angle bytes are written only when CheckBoxSetAngel is checked. Otherwise the file
            ' keeps its current angles even if Accept changed the angle boxes.
            ExeFile.BaseStream.Position = 17417890 'Position angeben an der das Byte liegt
            ExeFile.Write(CType(TextBoxAngleClose.Text, Byte))

            ExeFile.BaseStream.Position = 17417814 'Position angeben an der das Byte liegt
            ExeFile.Write(CType(TextBoxAngleMedium.Text, Byte))

            ExeFile.BaseStream.Position = 17417738 'Position angeben an der das Byte liegt
            ExeFile.Write(CType(TextBoxAngleLong.Text, Byte))

        End If


        ' Closing the writer flushes the bytes and releases the file.
        ExeFile.Close()

        MessageBox.Show("Settings saved...", "Done...", MessageBoxButtons.OK)

    End Sub

    Private Sub SaveSETTINGSexeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSETTINGSexeToolStripMenuItem.Click

        ' The text must convert to a Short (-32768 to 32767) or CType throws, here before the
        ' file is opened, so nothing is written.
        Dim width As Short = CType(TextBoxResolution1.Text, Short)
        Dim height As Short = CType(TextBoxResolution2.Text, Short)

        ' FileMode.Open overwrites in place, and the file must still exist at the path chosen when
        ' it was opened.
        Dim ExeFile As New IO.BinaryWriter(File.Open(TextBoxPfadSettings.Text, FileMode.Open))

        ' Width and height go in as 16-bit little-endian values at three pairs of offsets, with
        ' height 4 bytes after width in each pair. Only the first pair (674240/674244) is read
        ' when the file is opened.
        ExeFile.BaseStream.Position = 674240 'Position angeben an der das Byte liegt
        ' Write(Short) emits two bytes, low byte first, matching ReadInt16 in the open handler;
        ' for example 1280 (0x0500) becomes the bytes 0x00 then 0x05.
        ExeFile.Write(width)

        ExeFile.BaseStream.Position = 674244 'Position angeben an der das Byte liegt
        ExeFile.Write(height)
        '-------------------------------------------------------------------------------------------------
        ExeFile.BaseStream.Position = 674304 'Position angeben an der das Byte liegt
        ' This pair starts 64 bytes after the first (674240 + 64 = 674304), and the last pair
        ' starts 200 bytes after it (674440).
        ExeFile.Write(width)

        ExeFile.BaseStream.Position = 674308 'Position angeben an der das Byte liegt
        ExeFile.Write(height)
        '-------------------------------------------------------------------------------------------------
        'settings.exe
        ExeFile.BaseStream.Position = 674440 'Position angeben an der das Byte liegt
        ExeFile.Write(width)

        ExeFile.BaseStream.Position = 674444 'Position angeben an der das Byte liegt
        ExeFile.Write(height)


        ' Nothing here reads the values back, so the confirmation only shows that every write ran
        ' without an exception.
        ExeFile.Close()

        MessageBox.Show("Settings saved...", "Done...", MessageBoxButtons.OK)

    End Sub

    Private Sub ReadmeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadmeToolStripMenuItem.Click

        ' Shows the other form modally, as the about item does.
        readme.ShowDialog()

    End Sub

    Private Sub CheckBoxPenalty_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPenalty.CheckedChanged

        ' The checked-state texts are set first and then replaced when unchecked, so checked gives
        ' "No ..." with 0 and unchecked gives "Yes ..." with 1.
        CheckBoxPenalty.Text = "No ..."
        TextBoxPenalty.Text = "0"

        If CheckBoxPenalty.Checked = False Then
            CheckBoxPenalty.Text = "Yes ..."
            TextBoxPenalty.Text = "1"
        End If

    End Sub

    ''' <summary>
    ''' Each of the three angle handlers forwards its box to the single angle editor only while its
    ''' own camera is selected, following the same mapping as ComboBoxCamera_SelectedIndexChanged.
    ''' </summary>
    Private Sub TextBoxAngleClose_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAngleClose.TextChanged

        If ComboBoxCamera.Text = "Pitch Line" Then
            NumericUpDownCameraAngel.Text = TextBoxAngleClose.Text
        End If

    End Sub

    Private Sub TextBoxAngleMedium_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAngleMedium.TextChanged

        If ComboBoxCamera.Text = "Wide" Then
            NumericUpDownCameraAngel.Text = TextBoxAngleMedium.Text
        End If

    End Sub

    Private Sub TextBoxAngleLong_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAngleLong.TextChanged

        If ComboBoxCamera.Text = "Long" Then
            NumericUpDownCameraAngel.Text = TextBoxAngleLong.Text
        End If

    End Sub
End Class
