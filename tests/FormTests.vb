''' <summary>
''' UI tests that drive the X1_char form through its own controls and check the results. Each test
''' starts the form with StartForm, gives input by setting text, clicking buttons, sending
''' keystrokes or raising the keypad picture's mouse-up, then checks the 32-by-32 preview bitmap,
''' the focus or the field text. DrawSample supplies one fixed drawing shared by the convert, clear
''' and save tests. SaveAnswering answers the modal save dialog from a timer, because the click that
''' opens the dialog does not return until it closes.
''' </summary>
Public Class FormTests

    Private Shared Function StartForm() As Global.X1_char.X1_char
        Dim form As New Global.X1_char.X1_char()
        form.Show()
        ' Typed keys go to the active window, which the window manager sets a moment later.
        Dim shown = Date.Now
        Do
            Application.DoEvents()
        Loop Until Windows.Forms.Form.ActiveForm Is form OrElse (Date.Now - shown).TotalSeconds > 5
        Return form
    End Function

    Private Shared Sub TypeKeys(keys As String)
        SendKeys.SendWait(keys)
        Application.DoEvents()
    End Sub

    Private Shared Sub ClickKeypad(form As Global.X1_char.X1_char, x As Integer, y As Integer)
        ' OnMouseUp is protected, so reflection calls it to make the picture box raise MouseUp as
        ' a real click would; x and y are positions in the 201-by-251 keypad image.
        GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(form.picTenkey, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    Private Shared Function SaveAnswering(form As Global.X1_char.X1_char, answer As DialogResult) As String
        ' A fresh GUID name means no earlier run has left a file at this path, so the cancel test
        ' can rely on the file not existing.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".bmp")
        Dim timer As New Timer() With {.Interval = 500}
        ' Mono's SendKeys types into the dialog but its Enter and Esc don't reach the dialog's
        ' buttons, so the test presses them itself.
        AddHandler timer.Tick, Sub()
                                   ' Any active window other than the main form is taken to be the
                                   ' save dialog; until one appears, each 500 ms tick does
                                   ' nothing.
                                   Dim dialog = Windows.Forms.Form.ActiveForm
                                   If dialog Is Nothing OrElse dialog Is form Then Return
                                   timer.Stop()
                                   If answer = DialogResult.OK Then
                                       ' The typed path goes into the dialog's focused file-name
                                       ' box before OK is pressed.
                                       SendKeys.SendWait(path)
                                       dialog.AcceptButton.PerformClick()
                                   Else
                                       dialog.CancelButton.PerformClick()
                                   End If
                               End Sub
        timer.Start()
        ' The dialog's modal message loop keeps the timer ticking, and PerformClick returns only
        ' after the dialog has closed.
        form.btnSave.PerformClick()
        timer.Dispose()
        Return path
    End Function

    Private Shared Sub AssertPreviewWhite(preview As Bitmap)
        ' Only the top-left 32-by-32 pixels are checked.
        For y = 0 To 31
            For x = 0 To 31
                Assert.Equal(Color.White.ToArgb(), preview.GetPixel(x, y).ToArgb())
            Next
        Next
    End Sub

    Private Shared Sub DrawSample(form As Global.X1_char.X1_char)
        ' With the B, R and G values below, column 8 of the top row has all three bits set, column
        ' 9 has R and G, and column 10 has only G. Column 11 has none, and the low bit of B's last
        ' byte lands at column 15 of the eighth row. The cell that radPos21 selects starts at
        ' (8,16).
        form.txtB.Text = "8000000000000001"
        form.txtR.Text = "C000000000000000"
        form.txtG.Text = "E000000000000000"
        form.radPos21.Checked = True
        form.btnConv.PerformClick()
    End Sub

    <Fact>
    Public Sub StartShowsWhitePreviewAndKeypad()
        Using form = StartForm()
            AssertPreviewWhite(form.picDisp.Image)
            Assert.Equal(New Size(201, 251), form.picTenkey.Image.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ConvertDrawsEightColourDotsAtCheckedCell()
        Using form = StartForm()
            DrawSample(form)
            Dim preview As Bitmap = form.picDisp.Image
            ' Traced from DrawSample, the pixels run white, yellow, green and black. A clear bit
            ' is drawn black inside the cell, while pixels outside it, such as (7,16) and (8,24),
            ' stay white.
            Assert.Equal(Color.FromArgb(255, 255, 255).ToArgb(), preview.GetPixel(8, 16).ToArgb())
            Assert.Equal(Color.FromArgb(255, 255, 0).ToArgb(), preview.GetPixel(9, 16).ToArgb())
            Assert.Equal(Color.FromArgb(0, 255, 0).ToArgb(), preview.GetPixel(10, 16).ToArgb())
            Assert.Equal(Color.FromArgb(0, 0, 0).ToArgb(), preview.GetPixel(11, 16).ToArgb())
            Assert.Equal(Color.FromArgb(0, 0, 255).ToArgb(), preview.GetPixel(15, 23).ToArgb())
            Assert.Equal(Color.White.ToArgb(), preview.GetPixel(7, 16).ToArgb())
            Assert.Equal(Color.White.ToArgb(), preview.GetPixel(8, 24).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub ClearTurnsPreviewWhite()
        Using form = StartForm()
            DrawSample(form)
            form.btnClear.PerformClick()
            AssertPreviewWhite(form.picDisp.Image)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesPreviewAsBmp()
        Using form = StartForm()
            DrawSample(form)
            Dim path = SaveAnswering(form, DialogResult.OK)
            Using saved As New Bitmap(path)
                ' RawFormat checks that the file really is a BMP, not just a file with a .bmp
                ' name.
                Assert.Equal(Drawing.Imaging.ImageFormat.Bmp, saved.RawFormat)
                Assert.Equal(Color.FromArgb(255, 255, 0).ToArgb(), saved.GetPixel(9, 16).ToArgb())
                Assert.Equal(Color.FromArgb(0, 0, 255).ToArgb(), saved.GetPixel(15, 23).ToArgb())
            End Using
            IO.File.Delete(path)
        End Using
    End Sub

    <Fact>
    Public Sub CancelInSaveDialogWritesNoFile()
        Using form = StartForm()
            Assert.False(IO.File.Exists(SaveAnswering(form, DialogResult.Cancel)))
        End Using
    End Sub

    <Fact>
    Public Sub HexTypingTakesHexAndMapsKeypadSigns()
        Using form = StartForm()
            form.txtB.Focus()
            form.txtB.Text = ""
            ' Shift+8 and Shift+= type * and +: Mono's SendKeys drops the shift of a plain * or +.
            TypeKeys("09af/+8-+={ENTER}.g Z")
            Assert.Equal("09AFABCDEF", form.txtB.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UpAndDownMoveBetweenFieldsSelectingTheirText()
        Using form = StartForm()
            form.txtB.Focus()
            TypeKeys("{DOWN}")
            Assert.True(form.txtR.Focused)
            ' Entering a field by arrow key selects its whole text.
            Assert.Equal(form.txtR.Text, form.txtR.SelectedText)
            TypeKeys("{DOWN}")
            Assert.True(form.txtG.Focused)
            TypeKeys("{DOWN}")
            ' Down from the last field moves on to the Convert button.
            Assert.True(form.btnConv.Focused)
            form.txtG.Focus()
            TypeKeys("{UP}")
            Assert.True(form.txtR.Focused)
            TypeKeys("{UP}")
            Assert.True(form.txtB.Focused)
        End Using
    End Sub

    <Fact>
    Public Sub KeypadAppendsDigitToFieldLastEntered()
        Using form = StartForm()
            form.txtG.Focus()
            form.txtG.Text = ""
            ClickKeypad(form, 75, 125)
            ClickKeypad(form, 175, 240)
            Assert.Equal("5E", form.txtG.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RefusedInputChangesNothing()
        Using form = StartForm()
            ' Fifteen digits, one short of sixteen, so Convert is expected to leave the preview
            ' white.
            form.txtR.Text = "F00000000000000"
            form.btnConv.PerformClick()
            AssertPreviewWhite(form.picDisp.Image)

            form.txtR.Focus()
            ClickKeypad(form, 25, 25)
            Assert.Equal("F00000000000000", form.txtR.Text)

            form.txtB.Focus()
            ' The click at (75,125) is the one that adds 5 in the keypad test. Here txtB's length
            ' must stay at 16, so a full field refuses another digit.
            ClickKeypad(form, 75, 125)
            Assert.Equal(16, form.txtB.Text.Length)
        End Using
    End Sub

End Class
