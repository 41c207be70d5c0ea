''' <summary>
''' One test a job of the program, through its windows as a user would use them. The program is
''' started once: the names keep the order, so the activation window is seen first and the closing
''' with no note open comes before any note is opened.
''' </summary>
<TestCaseOrderer("GoldMyMemory.Tests.ByName", "GoldMyMemory.Tests")>
Public Class Form1Tests

    <Fact>
    Sub T01_StartWaitsForTheActivationWindow()
        ' Main starts the program only once and then deletes the notes folder, so this first test
        ' begins with no note files on disk.
        Dim f = Main()
        Dim reg = ActivationWindow()
        ' The link is followed while the activation window is still busy, and its continue button
        ' must still be disabled.
        Follow(reg.LinkLabel1)
        Assert.False(Run(Function() reg.Button1.Enabled))
        ' The activation window must still be visible half a second after Close is called.
        Run(Sub() reg.Close())
        Thread.Sleep(500)
        Assert.True(Run(Function() reg.Visible))
        ' Activated waits up to 20 seconds for the continue button, clicks it and waits for the
        ' window to hide, so the progress bar is expected to be at its maximum by then.
        Activated()
        Assert.Equal(reg.ProgressBar1.Maximum, Run(Function() reg.ProgressBar1.Value))
        Assert.False(Run(Function() reg.Visible))
        Assert.True(Run(Function() f.Visible))
        Assert.Equal("Program spuštěn", Run(Function() f.ToolStripLabel1.Text))
    End Sub

    <Fact>
    Sub T02_ClosingSavesTheOpenNoteOnly()
        Dim f = Activated()
        ' Cancelling Closing keeps the one shared main window alive for the later tests, while
        ' Close still runs the program's own closing work.
        Dim keepOpen As ComponentModel.CancelEventHandler = Sub(s, e) e.Cancel = True
        AddHandler f.Closing, keepOpen
        Try
            Run(Sub() f.Close())
            ' No note has been opened yet, so closing must not create the notes folder. This
            ' depends on T01 running first, before any colour button is clicked.
            Assert.False(Directory.Exists(NotesFolder()))
            Write(f.Button5, "closing")
            ' The typed text is only in the editor until the next close saves the open note.
            Assert.DoesNotContain("closing", NoteText("blue"))
            Run(Sub() f.Close())
            Assert.Contains("closing", NoteText("blue"))
        Finally
            ' Removing the handler in Finally means a failed assertion does not leave the window
            ' unable to close.
            RemoveHandler f.Closing, keepOpen
        End Try
    End Sub

    <Fact>
    Sub T03_ColourButtonOpensItsNote()
        Dim f = Activated()
        Click(f.Button3)
        ' Opening a colour's note creates its file when none exists.
        Assert.True(File.Exists(NoteFile("green")))
        Assert.Equal(f.Button3.BackColor, Run(Function() f.RichTextBox1.BackColor))
        Assert.Equal("Poznámka otevřena", Run(Function() f.ToolStripLabel1.Text))
        Assert.True(Run(Function() f.RichTextBox1.Enabled AndAlso f.GroupBox2.Enabled AndAlso f.GroupBox4.Enabled AndAlso f.GroupBox5.Enabled AndAlso f.GroupBox6.Enabled))
        ' The red file is written behind the program's back, so the editor must load a note from
        ' disk when it is opened.
        File.WriteAllText(NoteFile("red"), "{\rtf1\ansi kept from before\par}")
        Click(f.Button4)
        Assert.Contains("kept from before", Run(Function() f.RichTextBox1.Text))
        Assert.Equal(f.Button4.BackColor, Run(Function() f.RichTextBox1.BackColor))
    End Sub

    <Fact>
    Sub T04_TypingCountsAndSavesEvery30Changes()
        Dim f = Activated()
        Click(f.Button26)
        ' Thirty appends leave the orange file unsaved, and the 31st append triggers the automatic
        ' save.
        For i = 1 To 30
            Run(Sub() f.RichTextBox1.AppendText("x"))
            Assert.Equal("Poznámka změněna", Run(Function() f.ToolStripLabel1.Text))
        Next
        Assert.Equal("Celkem znaků: " & Run(Function() f.RichTextBox1.Text.Length), Run(Function() f.ToolStripStatusLabel1.Text))
        Assert.DoesNotContain("xxx", NoteText("orange"))
        Run(Sub() f.RichTextBox1.AppendText("x"))
        Assert.Equal("Poznámka automaticky uložena", Run(Function() f.ToolStripLabel1.Text))
        Assert.Contains(New String("x"c, 31), NoteText("orange"))
        ' Twenty-nine more changes are pending, so the save on switching must go to the orange
        ' file. The red file must keep its outside text.
        For i = 1 To 29
            Run(Sub() f.RichTextBox1.AppendText("y"))
        Next
        File.WriteAllText(NoteFile("red"), "{\rtf1\ansi red note\par}")
        Click(f.Button4)
        Assert.Contains("red note", NoteText("red"))
        Assert.Contains("red note", Run(Function() f.RichTextBox1.Text))
    End Sub

    <Fact>
    Sub T05_SwitchingSavesTheNoteBeingLeft()
        Dim f = Activated()
        Click(f.Button1)
        Run(Sub() f.RichTextBox1.AppendText("left behind"))
        Click(f.Button2)
        Assert.Contains("left behind", NoteText("white"))
        Assert.DoesNotContain("left behind", NoteText("yellow"))
        Assert.DoesNotContain("left behind", Run(Function() f.RichTextBox1.Text))
        ' The yellow note was opened but not edited, so leaving it must not overwrite the outside
        ' change to its file.
        File.WriteAllText(NoteFile("yellow"), "{\rtf1\ansi written elsewhere\par}")
        Click(f.Button1)
        Assert.Contains("written elsewhere", NoteText("yellow"))
    End Sub

    <Fact>
    Sub T06_StampsGoAtTheTop()
        Dim f = Activated()
        Write(f.Button2, "end")
        Click(f.Button6)
        ' CStr(Date.Today) gives the current culture's short date, which the date stamp must start
        ' the text with.
        Assert.StartsWith(CStr(Date.Today), Run(Function() f.RichTextBox1.Text))
        Click(f.Button7)
        Assert.Matches("^\d\d:\d\d:\d\d\s", Run(Function() f.RichTextBox1.Text))
        Run(Sub() Clipboard.SetText("copied before"))
        ' The third stamp must also start with the date, keep the existing text after it and leave
        ' the clipboard's text unchanged.
        Click(f.Button8)
        Assert.StartsWith(CStr(Date.Today), Run(Function() f.RichTextBox1.Text))
        Assert.EndsWith("end", Run(Function() f.RichTextBox1.Text))
        Assert.Equal("copied before", Run(Function() Clipboard.GetText()))
        ' A stamp counts as one change: 29 appends, plus the stamp, plus one append make 31, the
        ' same count that saved in T04.
        For Each stamp In {f.Button6, f.Button7, f.Button8}
            Click(f.Button2)
            For i = 1 To 29
                Run(Sub() f.RichTextBox1.AppendText("y"))
            Next
            Click(stamp)
            Run(Sub() f.RichTextBox1.AppendText("y"))
            Assert.Equal("Poznámka automaticky uložena", Run(Function() f.ToolStripLabel1.Text))
        Next
    End Sub

    <Fact>
    Sub T07_ClearingAsksFirst()
        Dim f = Activated()
        Write(f.Button3, "to be cleared")
        Click(f.Button4)
        ' Switching to red and back to green saves the green note first, so both the editor and
        ' the file hold the text before clearing.
        Click(f.Button3)
        Answer(f.Button9, Sub(d) d.DialogResult = DialogResult.No)
        Assert.Contains("to be cleared", Run(Function() f.RichTextBox1.Text))
        Assert.Contains("to be cleared", NoteText("green"))
        ' Only a Yes answer empties both the editor and the green file, while No leaves both
        ' unchanged.
        Answer(f.Button9, Sub(d) d.DialogResult = DialogResult.Yes)
        Assert.Equal("", Run(Function() f.RichTextBox1.Text))
        Assert.DoesNotContain("to be cleared", NoteText("green"))
    End Sub

    <Fact>
    Sub T08_StyleOfTheSelection()
        Dim f = Activated()
        Write(f.Button1, "styled")
        Run(Sub() f.RichTextBox1.SelectAll())
        For Each toggle In {New With {.Button = f.Button12, .Style = FontStyle.Bold}, New With {.Button = f.Button13, .Style = FontStyle.Italic}, New With {.Button = f.Button14, .Style = FontStyle.Underline}}
            Click(toggle.Button)
            Assert.Equal(toggle.Style, Run(Function() f.RichTextBox1.SelectionFont.Style))
            Click(toggle.Button)
            Assert.Equal(FontStyle.Regular, Run(Function() f.RichTextBox1.SelectionFont.Style))
        Next
        Click(f.Button17)
        ' ToArgb is compared because a named Color is not equal to an unnamed one with the same
        ' channels.
        Assert.Equal(Color.Red.ToArgb(), Run(Function() f.RichTextBox1.SelectionColor.ToArgb()))
        Click(f.Button20)
        Assert.Equal(Color.Blue.ToArgb(), Run(Function() f.RichTextBox1.SelectionColor.ToArgb()))
        Click(f.Button12)
        ' After bold is set, Button15 must reset the selection to regular black.
        Click(f.Button15)
        Assert.Equal(FontStyle.Regular, Run(Function() f.RichTextBox1.SelectionFont.Style))
        Assert.Equal(Color.Black.ToArgb(), Run(Function() f.RichTextBox1.SelectionColor.ToArgb()))
        Run(Sub() f.ColorDialog1.Color = Color.Green)
        ' OK applies the colour preset in the dialog, and Cancel must keep the earlier green even
        ' though yellow is preset.
        Answer(f.Button16, Sub(d) Press(d, "OK"))
        Assert.Equal(Color.Green.ToArgb(), Run(Function() f.RichTextBox1.SelectionColor.ToArgb()))
        Run(Sub() f.ColorDialog1.Color = Color.Yellow)
        Answer(f.Button16, Sub(d) Press(d, "Cancel"))
        Assert.Equal(Color.Green.ToArgb(), Run(Function() f.RichTextBox1.SelectionColor.ToArgb()))
    End Sub

    <Fact>
    Sub T09_SizeOfTheSelection()
        Dim f = Activated()
        Write(f.Button1, "sized")
        Run(Sub() f.RichTextBox1.SelectAll())
        Dim size = Run(Function() f.RichTextBox1.SelectionFont.Size)
        ' Each click of Button18 adds 2 points and each click of Button19 takes 2 away, so one up
        ' and two down end 2 below the start.
        Click(f.Button18)
        Assert.Equal(size + 2, Run(Function() f.RichTextBox1.SelectionFont.Size))
        Click(f.Button19)
        Click(f.Button19)
        Assert.Equal(size - 2, Run(Function() f.RichTextBox1.SelectionFont.Size))
        Run(Sub() f.ComboBox1.SelectedItem = "24")
        Assert.Equal(24.0F, Run(Function() f.RichTextBox1.SelectionFont.Size))
        ' Selecting (0,2) enlarges "si" of "sized", and then (1,3) covers "ize", which mixes two
        ' sizes. For such a selection SelectionFont is Nothing, and every style and size button
        ' must leave the Rtf unchanged.
        Run(Sub() f.RichTextBox1.Select(0, 2))
        Click(f.Button18)
        Run(Sub() f.RichTextBox1.Select(1, 3))
        Dim mixed = Run(Function() f.RichTextBox1.Rtf)
        For Each button In {f.Button12, f.Button13, f.Button14, f.Button18, f.Button19}
            Click(button)
        Next
        Assert.Equal(mixed, Run(Function() f.RichTextBox1.Rtf))
    End Sub

    <Fact>
    Sub T10_CutCopyPasteUndoRedo()
        Dim f = Activated()
        Write(f.Button1, "one two")
        Run(Sub() f.RichTextBox1.Select(0, 4))
        ' The cut removes "one " from "one two". Undo, redo and paste then bring it back in turn.
        Click(f.Button21)
        Assert.Equal("two", Shown(f))
        Click(f.Button24)
        Assert.Equal("one two", Shown(f))
        Click(f.Button25)
        Assert.Equal("two", Shown(f))
        Click(f.Button23)
        Assert.Equal("one two", Shown(f))
        Run(Sub() f.RichTextBox1.Select(4, 3))
        Click(f.Button22)
        Run(Sub() f.RichTextBox1.Select(0, 0))
        Click(f.Button23)
        ' "two" is copied and pasted at position 0 before "one two", giving "twoone two".
        Assert.Equal("twoone two", Shown(f))
        ' The menu items run in one call. Cutting "abc " from "abc def" leaves "def", and pasting
        ' at 3 gives "defabc ". Copying "def" and pasting at 0 gives "defdefabc ".
        Run(Sub()
                f.RichTextBox1.Text = "abc def"
                f.RichTextBox1.Select(0, 4)
                f.VyjmoutToolStripMenuItem.PerformClick()
                f.RichTextBox1.Select(3, 0)
                f.VložitToolStripMenuItem.PerformClick()
                f.RichTextBox1.Select(0, 3)
                f.KopírovatToolStripMenuItem.PerformClick()
                f.RichTextBox1.Select(0, 0)
                f.VložitToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal("defdefabc ", Shown(f))
    End Sub

    <Fact>
    Sub T11_LinksOpenTheBrowser()
        Dim f = Activated()
        Follow(f.LinkLabel1)
        ' Browsed reads the file that the $BROWSER script appends each URL to. It must also still
        ' hold the activation link followed in T01.
        WaitFor(Function() Browsed().Contains("http://notes.example"))
        Assert.Contains("http://activation-site.example", Browsed())
        Assert.True(Run(Function() f.Visible))
    End Sub

    ''' <summary>The note's text without line ends: Mono's rich text box adds one to each paste.</summary>
    Private Shared Function Shown(f As Form1) As String
        Return Run(Function() f.RichTextBox1.Text.Replace(vbLf, ""))
    End Function

    Private Shared Sub Press(parent As Control, text As String)
        For Each c As Control In parent.Controls
            ' The single-line Else searches inside every control that is not the matching button,
            ' so buttons nested in panels are found and a matching button is not searched further.
            If TypeOf c Is Button AndAlso c.Text = text Then CType(c, Button).PerformClick() Else Press(c, text)
        Next
    End Sub
End Class
