''' <summary>
''' Keeps a set of colour-coded rich-text notes for the current user, one RTF file per colour in a
''' per-user folder, with tools for formatting, the clipboard, date stamps and symbols. A colour
''' button saves the open note if it is marked changed, switches the shared barva and barvaPozadi
''' fields, then reopens the box on that colour's file. The status label text doubles as state:
''' uložit_změnu and the closing handler compare it with fixed strings to decide whether to save, so
''' every label assignment affects saving. The progress bar counts edits and triggers an autosave
''' when it reaches its maximum.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' File name stem of the open note; every load and save builds appath &amp; barva &amp; ".rtf",
    ''' so it may change only after the previous note has been written.
    ''' </summary>
    Dim barva As String
    ''' <summary>
    ''' Background colour for the open note, copied from the colour button that opened it.
    ''' </summary>
    Dim barvaPozadi As Color
    ''' <summary>
    ''' Per-user folder under the application directory; note files sit directly inside it.
    ''' </summary>
    Dim appath As String = My.Application.Info.DirectoryPath & "\" & My.User.Name & "\"

    Private Sub otevřít()
        ' Clearing the text raises TextChanged, which marks the note as changed and advances the
        ' counter. The counter is reset first, so a full one cannot autosave the empty box into the
        ' new note's file, and the reset and relabel below undo both effects.
        ToolStripProgressBar1.Value = 0
        RichTextBox1.Text = ""

        ' A note that already has a file is loaded as is. Otherwise the folder is created and the
        ' emptied box is saved, which produces an empty RTF file that is then loaded, so both
        ' branches end with the box bound to an existing file.
        If My.Computer.FileSystem.FileExists(appath & barva & ".rtf") Then
            RichTextBox1.LoadFile(appath & barva & ".rtf", RichTextBoxStreamType.RichText)
            RichTextBox1.BackColor = barvaPozadi
        Else
            My.Computer.FileSystem.CreateDirectory(appath)
            RichTextBox1.SaveFile(appath & barva & ".rtf", RichTextBoxStreamType.RichText)
            RichTextBox1.LoadFile(appath & barva & ".rtf", RichTextBoxStreamType.RichText)
            RichTextBox1.BackColor = barvaPozadi
        End If

        ' Editing and the formatting groups stay disabled until some note has been opened.
        RichTextBox1.Enabled = True

        ToolStripLabel1.Text = "Poznámka otevřena"

        ToolStripProgressBar1.Value = 0

        GroupBox2.Enabled = True
        GroupBox4.Enabled = True
        GroupBox5.Enabled = True
        GroupBox6.Enabled = True

    End Sub

    Private Sub uložit_změnu()
        ' Saves only when the label reads exactly "Poznámka změněna". After an autosave, a clear
        ' or an open, the label holds other text, so switching notes writes nothing until the next
        ' edit.
        If ToolStripLabel1.Text = "Poznámka změněna" Then
            RichTextBox1.SaveFile(appath & barva & ".rtf", RichTextBoxStreamType.RichText)
            ToolStripLabel1.Text = "Poznámka uložena"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The save must come before barva changes, because uložit_změnu names the file from barva;
        ' reversed, the old note's text would be written into the newly chosen note's file.
        uložit_změnu()
        barva = "white"
        barvaPozadi = Button1.BackColor
        otevřít()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        uložit_změnu()
        ' Same save, switch, open sequence as Button1, for the yellow note.
        barva = "yellow"
        barvaPozadi = Button2.BackColor
        otevřít()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        uložit_změnu()
        ' Same sequence for the green note.
        barva = "green"
        barvaPozadi = Button3.BackColor
        otevřít()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        uložit_změnu()
        ' Same sequence for the red note.
        barva = "red"
        barvaPozadi = Button4.BackColor
        otevřít()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        uložit_změnu()
        ' Same sequence for the blue note.
        barva = "blue"
        barvaPozadi = Button5.BackColor
        otevřít()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Writes the box to the current note's file whatever the label says, unlike uložit_změnu.
        RichTextBox1.SaveFile(appath & barva & ".rtf", RichTextBoxStreamType.RichText)
        ToolStripLabel1.Text = "Poznámka uložena"
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

        ' Counts edits after opening. With a maximum of 100, changes 1 to 100 raise the value from
        ' 0 to 100. On change 101 the value equals the maximum, so the note is saved, the value is
        ' reset to 0 and then becomes 1. After that an autosave comes every 100 changes.
        If ToolStripProgressBar1.Value = ToolStripProgressBar1.Maximum Then
            ToolStripProgressBar1.Value = 0
            RichTextBox1.SaveFile(appath & barva & ".rtf", RichTextBoxStreamType.RichText)
            ToolStripLabel1.Text = "Poznámka automaticky uložena"
        Else
            ToolStripLabel1.Text = "Poznámka změněna"
        End If

        ToolStripProgressBar1.Value += 1

        ' Counts characters of plain text only, so an image pasted by a symbol button adds only
        ' what Text reports for it.
        ToolStripStatusLabel1.Text = "Celkem znaků: " & RichTextBox1.Text.Length

    End Sub

    Private Sub form1_closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' No method here assigns "Program spuštěn", so once any handler has set the label, closing
        ' writes the box to the current note's file.
        If ToolStripLabel1.Text = "Program spuštěn" Then
            Return
        Else
            RichTextBox1.SaveFile(appath & barva & ".rtf", RichTextBoxStreamType.RichText)
            ToolStripLabel1.Text = "Poznámka uložena"
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' An empty selection at position 0 makes the paste insert the stamp at the very top of the
        ' note.
        RichTextBox1.Select(0, 0)
        ' Date.Today carries a midnight time, so VB's Date-to-String conversion writes only the
        ' date, followed by four line breaks. The clipboard is overwritten and not restored here.
        Clipboard.SetText(Date.Today & vbNewLine & vbNewLine & vbNewLine & vbNewLine)
        RichTextBox1.Paste()
        ' This is an extra step on top of the one TextChanged adds for the paste. Increment stops at
        ' the maximum, where the next change autosaves.
        ToolStripProgressBar1.Increment(1)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        RichTextBox1.Select(0, 0)
        ' TimeString gives the current time as text; as with the date stamp, the previous
        ' clipboard content is replaced.
        Clipboard.SetText(TimeString & vbNewLine & vbNewLine & vbNewLine & vbNewLine)
        RichTextBox1.Paste()
        ToolStripProgressBar1.Increment(1)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Holds the previous clipboard content so it can be put back after the stamp is pasted. If
        ' reading it throws, the error is shown and iData stays Nothing, so the restore is
        ' skipped.
        Dim iData As Object
        Try
            iData = Clipboard.GetDataObject
        Catch iex As Exception
            MsgBox(iex)
        End Try
        RichTextBox1.Select(0, 0)
        ' Now includes both date and time, unlike Date.Today.
        Clipboard.SetText(Now & vbNewLine & vbNewLine & vbNewLine & vbNewLine)
        RichTextBox1.Paste()
        ToolStripProgressBar1.Increment(1)

        ' Puts the user's earlier clipboard data back after the paste.
        If iData IsNot Nothing Then Clipboard.SetDataObject(iData)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If MsgBox("Opravdu chcete nenávratně odstranit data ze zvolené poznámky?", vbYesNo, "Vyčištění poznámky") = vbYes Then
            ' Clearing fires TextChanged, which marks the note changed or autosaves it. The
            ' explicit save, new label and counter reset that follow make the empty file final and
            ' stop uložit_změnu from saving again.
            RichTextBox1.Text = ""
            RichTextBox1.SaveFile(appath & barva & ".rtf", RichTextBoxStreamType.RichText)
            ToolStripLabel1.Text = "Poznámka vyčištěna"
            ToolStripProgressBar1.Value = 0
        Else
            Return
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Zatím nedostupné")
        RichTextBox1.SaveFile(appath & barva & ".rtf", RichTextBoxStreamType.RichText)
        RichTextBox1.Text = "Gold! Poznámky" & vbCrLf & vbCrLf & "Verze: 1.0.0" & vbCrLf & "Autor: Petr Svoboda"
        ToolStripLabel1.Text = "O programu"
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' SelectionFont is Nothing when the selection spans more than one font, and reading Bold
        ' from it would then throw.
        If RichTextBox1.SelectionFont Is Nothing Then Return
        ' The new font carries only one style, so turning bold on clears italic and underline. The
        ' family comes from the box's base font, so the selection also takes that family.
        If RichTextBox1.SelectionFont.Bold = False Then
            RichTextBox1.SelectionFont = New Font(RichTextBox1.Font.FontFamily, _
            RichTextBox1.SelectionFont.Size, FontStyle.Bold)
        ElseIf RichTextBox1.SelectionFont.Bold = True Then
            RichTextBox1.SelectionFont = New Font(RichTextBox1.Font.FontFamily, _
            RichTextBox1.SelectionFont.Size, FontStyle.Regular)
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If RichTextBox1.SelectionFont Is Nothing Then Return
        ' Toggles italic the same way as the bold button; any other style on the selection is
        ' dropped.
        If RichTextBox1.SelectionFont.Italic = False Then
            RichTextBox1.SelectionFont = New Font(RichTextBox1.Font.FontFamily, _
            RichTextBox1.SelectionFont.Size, FontStyle.Italic)
        ElseIf RichTextBox1.SelectionFont.Italic = True Then
            RichTextBox1.SelectionFont = New Font(RichTextBox1.Font.FontFamily, _
            RichTextBox1.SelectionFont.Size, FontStyle.Regular)
        End If
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If RichTextBox1.SelectionFont Is Nothing Then Return
        ' Toggles underline with the same single-style rule.
        If RichTextBox1.SelectionFont.Underline = False Then
            RichTextBox1.SelectionFont = New Font(RichTextBox1.Font.FontFamily, _
            RichTextBox1.SelectionFont.Size, FontStyle.Underline)
        ElseIf RichTextBox1.SelectionFont.Underline = True Then
            RichTextBox1.SelectionFont = New Font(RichTextBox1.Font.FontFamily, _
            RichTextBox1.SelectionFont.Size, FontStyle.Regular)
        End If
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Reset text to plain
        RichTextBox1.SelectionFont = New Font(RichTextBox1.Font.FontFamily, RichTextBox1.Font.Size, FontStyle.Regular)
        ' Resets both font and colour; the size comes from the box's base font, not from the
        ' selection.
        RichTextBox1.SelectionColor = Color.Black
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Individuální formátování (vybrat barvu)
        If ColorDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' The colour is applied only on OK; a cancelled dialog leaves the selection untouched.
            RichTextBox1.SelectionColor = ColorDialog1.Color
        End If

    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Zvětšení textu
        If RichTextBox1.SelectionFont Is Nothing Then Return
        ' The two-argument Font constructor gives Regular style, so growing 10 to 12 also drops
        ' bold or italic.
        RichTextBox1.SelectionFont = New Font(RichTextBox1.Font.FontFamily, _
          RichTextBox1.SelectionFont.Size + 2)
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Sizes of 2 or less are left as they are, so the result stays positive: 3 becomes 1,
        ' while 2 is not changed.
        If RichTextBox1.SelectionFont Is Nothing OrElse RichTextBox1.SelectionFont.Size <= 2 Then Return
        RichTextBox1.SelectionFont = New Font(RichTextBox1.Font.FontFamily, _
            RichTextBox1.SelectionFont.Size - 2)
    End Sub
    ' Menu Pravym tlacitkem
    Private Sub VyjmoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VyjmoutToolStripMenuItem.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub KopírovatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KopírovatToolStripMenuItem.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub VložitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VložitToolStripMenuItem.Click
        RichTextBox1.Paste()
    End Sub


    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("zatím nedostupné")

    End Sub
    ' Data ComboBox pro nastaveni velikosti textu
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The selected item's text is converted to Single and used as the point size, with the
        ' base font's family and Regular style.
        RichTextBox1.SelectionFont = New Font(RichTextBox1.Font.FontFamily, _
        CSng(ComboBox1.Text))
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' Akce vpřed (proti Zpět)
        RichTextBox1.Redo()
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        RichTextBox1.Undo()
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        uložit_změnu()
        barva = "orange"
        barvaPozadi = Button26.BackColor
        otevřít()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' Změnit text na červený (vybraný)
        RichTextBox1.SelectionColor = Color.Red
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' Změnit text na modrý (vybraný)
        RichTextBox1.SelectionColor = Color.Blue
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Try
            ' A paste failure is reported in a message box instead of escaping the handler.
            RichTextBox1.Paste()
        Catch ex As Exception
            MsgBox("Data ze schránky nelze vložit." & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        RichTextBox1.Cut()
    End Sub
    ' Symboly
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Dim iData As Object
        Try
            ' Snapshot of the clipboard so the symbol paste does not lose what the user had
            ' copied; a failure leaves it Nothing and skips the restore.
            iData = Clipboard.GetDataObject
        Catch ex As Exception
            MsgBox(ex)
        End Try
        ' Each symbol button pastes its own background image as an image into the note at the
        ' caret.
        Clipboard.SetImage(Button27.BackgroundImage)
        RichTextBox1.Paste()
        If iData IsNot Nothing Then Clipboard.SetDataObject(iData)
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Dim iData As Object
        Try
            iData = Clipboard.GetDataObject()
        Catch ex As Exception
            MsgBox(ex)
        End Try
        ' Same snapshot, paste image, restore sequence as Button27.
        Clipboard.SetImage(Button28.BackgroundImage)
        RichTextBox1.Paste()
        If iData IsNot Nothing Then Clipboard.SetDataObject(iData)
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Dim iData As Object
        Try
            iData = Clipboard.GetDataObject()
        Catch ex As Exception
            MsgBox(ex)
        End Try
        ' Same symbol sequence as Button27.
        Clipboard.SetImage(Button30.BackgroundImage)
        RichTextBox1.Paste()
        If iData IsNot Nothing Then Clipboard.SetDataObject(iData)
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Dim iData As Object
        Try
            iData = Clipboard.GetDataObject()
        Catch ex As Exception
            MsgBox(ex)
        End Try
        ' Same symbol sequence as Button27.
        Clipboard.SetImage(Button29.BackgroundImage)
        RichTextBox1.Paste()
        If iData IsNot Nothing Then Clipboard.SetDataObject(iData)
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Dim iData As Object
        Try
            iData = Clipboard.GetDataObject()
        Catch ex As Exception
            MsgBox(ex)
        End Try
        ' Same symbol sequence as Button27.
        Clipboard.SetImage(Button32.BackgroundImage)
        RichTextBox1.Paste()
        If iData IsNot Nothing Then Clipboard.SetDataObject(iData)
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Dim iData As Object
        Try
            iData = Clipboard.GetDataObject()
        Catch ex As Exception
            MsgBox(ex)
        End Try
        ' Same symbol sequence as Button27.
        Clipboard.SetImage(Button31.BackgroundImage)
        RichTextBox1.Paste()
        If iData IsNot Nothing Then Clipboard.SetDataObject(iData)
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Dim iData As Object
        Try
            iData = Clipboard.GetDataObject()
        Catch ex As Exception
            MsgBox(ex)
        End Try
        ' Same symbol sequence as Button27.
        Clipboard.SetImage(Button34.BackgroundImage)
        RichTextBox1.Paste()
        If iData IsNot Nothing Then Clipboard.SetDataObject(iData)
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Dim iData As Object
        Try
            iData = Clipboard.GetDataObject()
        Catch ex As Exception
            MsgBox(ex)
        End Try
        ' Same symbol sequence as Button27.
        Clipboard.SetImage(Button33.BackgroundImage)
        RichTextBox1.Paste()
        If iData IsNot Nothing Then Clipboard.SetDataObject(iData)
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Dim iData As Object
        Try
            iData = Clipboard.GetDataObject()
        Catch ex As Exception
            MsgBox(ex)
        End Try
        ' Same symbol sequence as Button27.
        Clipboard.SetImage(Button36.BackgroundImage)
        RichTextBox1.Paste()
        If iData IsNot Nothing Then Clipboard.SetDataObject(iData)
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Dim iData As Object
        Try
            iData = Clipboard.GetDataObject()
        Catch ex As Exception
            MsgBox(ex)
        End Try
        ' Same symbol sequence as Button27.
        Clipboard.SetImage(Button35.BackgroundImage)
        RichTextBox1.Paste()
        If iData IsNot Nothing Then Clipboard.SetDataObject(iData)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Hands the address to the shell, which opens it with the default handler.
        Process.Start("http://notes.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Process.Start("mailto:info@notes.example")
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' GetValue returns the given default when the value is missing and Nothing when the key is
        ' missing. Anything other than the fixed string opens Regmee modally before the form is
        ' shown.
        If Not My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\GOLD\Regmee", "13052", "") = "kmcztzczcc" Then
            Regmee.ShowDialog()
        End If
        Try
            ' Writes under HKEY_LOCAL_MACHINE, which can be refused; any exception is swallowed
            ' and loading continues.
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\GOLD\Center", "gmymV", "1.0")
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\GOLD\Center", "gmym", My.Application.Info.DirectoryPath)
        Catch ex As Exception
        End Try

    End Sub



End Class
