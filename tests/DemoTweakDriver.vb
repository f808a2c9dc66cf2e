<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives DemoTweak as a user does. Each test gets its own thread, so that the quit message
''' Application.Exit posts stays on it, and its own folder for the files it makes.
''' </summary>
Friend Module DemoTweakDriver

    Friend Sub WithForm(test As Action(Of DemoTweak, String))
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
                Directory.CreateDirectory(folder)
                Try
                    Using form As New DemoTweak
                        form.Show()
                        test(form, folder)
                    End Using
                Catch ex As Exception
                    failure = ex
                Finally
                    Directory.Delete(folder, True)
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        If Not thread.Join(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("A dialog was left open.")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Runs click while a timer answers what it opens: the file dialog gets the folder of path and
    ' "Open" (Mono's dialog refuses any name while it stands in a folder that is gone), then path
    ' and "Open"; any other dialog is closed after its caption, message and control texts are
    ' noted. Mono's message box paints its message from the field msgbox_text, not in a control.
    Friend Function Answer(click As Action, Optional path As String = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Using timer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If TypeOf dialog Is DemoTweak Then Continue For
                        Dim open As Button = Descendants(Of Button)(dialog).FirstOrDefault(Function(b) b.Text = "Open")
                        If open IsNot Nothing Then
                            Dim name As ComboBox = Descendants(Of ComboBox)(dialog).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                            For Each typed In {IO.Path.GetDirectoryName(path), path}
                                name.Text = typed
                                open.PerformClick()
                            Next
                        Else
                            Dim message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                            seen.Add(String.Join(vbLf, {dialog.Text, CStr(message?.GetValue(dialog))}.Concat(Descendants(Of Control)(dialog).Select(Function(c) c.Text))))
                            dialog.Close()
                        End If
                    Next
                End Sub
            timer.Start()
            click()
        End Using
        Return seen
    End Function

    ' Presses a shortcut the way the form gets it from the keyboard.
    Friend Sub Press(form As DemoTweak, keys As Keys)
        Dim message As Message = Message.Create(form.Handle, &H100, CType(keys And Keys.KeyCode, IntPtr), IntPtr.Zero)
        GetType(Control).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {message, keys})
    End Sub

    Private Function Descendants(Of T As Control)(parent As Control) As IEnumerable(Of T)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Descendants(Of Control)(c))).OfType(Of T)()
    End Function

    ' A file of the given length, zero but for the given bytes.
    Friend Function MakeFile(folder As String, name As String, length As Integer, bytes As Dictionary(Of Integer, Byte)) As String
        Dim filePath As String = Path.Combine(folder, name)
        Using file As New FileStream(filePath, FileMode.Create)
            file.SetLength(length)
            For Each pair In bytes
                file.Position = pair.Key
                file.WriteByte(pair.Value)
            Next
        End Using
        Return filePath
    End Function

    ' Match time 45, then height, near, far and angle of Long (11-14), Wide (21-24) and Pitch Line (31-34).
    Friend ReadOnly GameBytes As New Dictionary(Of Integer, Byte) From {
        {9905194, 45},
        {17417714, 11}, {17417722, 12}, {17417727, 13}, {17417738, 14},
        {17417790, 21}, {17417798, 22}, {17417803, 23}, {17417814, 24},
        {17417866, 31}, {17417874, 32}, {17417879, 33}, {17417890, 34}}

    Friend Function OpenGame(form As DemoTweak, folder As String) As String
        Dim game As String = MakeFile(folder, "pes2012.exe", 17417891, GameBytes)
        Answer(AddressOf form.OpenPes2012demoexeToolStripMenuItem.PerformClick, game)
        Return game
    End Function

    ' Width and height little-endian at the pair that is read, other bytes at the two pairs that are only written.
    Friend Function OpenSettings(form As DemoTweak, folder As String, width As Short, height As Short) As String
        Dim bytes As New Dictionary(Of Integer, Byte) From {
            {674240, CByte(width And &HFF)}, {674241, CByte(width >> 8)}, {674244, CByte(height And &HFF)}, {674245, CByte(height >> 8)},
            {674304, 1}, {674305, 2}, {674308, 3}, {674309, 4}, {674440, 5}, {674441, 6}, {674444, 7}, {674445, 8}}
        Dim settings As String = MakeFile(folder, "settings.exe", 674446, bytes)
        Answer(AddressOf form.OpenSETTINGSexeToolStripMenuItem.PerformClick, settings)
        Return settings
    End Function

    ' Chooses the camera type, sets the editor and presses accept.
    Friend Function Accept(form As DemoTweak, camera As String, height As Integer, near As Integer, far As Integer, angle As Integer) As List(Of String)
        form.ComboBoxCamera.SelectedItem = camera
        form.NumericUpDownHeight.Value = height
        form.NumericUpDownNear.Value = near
        form.NumericUpDownFar.Value = far
        form.NumericUpDownCameraAngel.Value = angle
        Return Answer(AddressOf form.ButtonAccept.PerformClick)
    End Function

End Module
