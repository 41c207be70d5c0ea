''' <summary>
''' Starts the program once for the whole run, as its own start does (My.Application.Run on an STA
''' thread), and reaches its windows on that thread.
''' </summary>
Module Program
    Private started As Form1
    Private passed As Boolean
    Private ReadOnly browsedFile As String = Path.Combine(Path.GetTempPath(), "browsed-" & Guid.NewGuid().ToString("N"))

    ''' <summary>The main window, once the program has been started.</summary>
    Function Main() As Form1
        If started Is Nothing Then
            File.WriteAllText(browsedFile & ".sh", "echo ""$1"" >> " & browsedFile & vbLf)
            Environment.SetEnvironmentVariable("BROWSER", "sh " & browsedFile & ".sh")
            Dim ui As New Thread(Sub() Gold__MyMemory.My.Application.Run(New String() {}))
            ui.SetApartmentState(ApartmentState.STA)
            ui.IsBackground = True
            ui.Start()
            WaitFor(Function() Application.OpenForms.OfType(Of Form1).Any(Function(f) f.IsHandleCreated), 60)
            started = Application.OpenForms.OfType(Of Form1).First()
            Dim folder = NotesFolder()
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
        End If
        Return started
    End Function

    ''' <summary>The activation window that the start shows, once it is on screen.</summary>
    Function ActivationWindow() As Regmee
        Main()
        WaitFor(Function() Run(Function() Application.OpenForms.OfType(Of Regmee).Any(Function(r) r.Visible)))
        Return Run(Function() Application.OpenForms.OfType(Of Regmee).First(Function(r) r.Visible))
    End Function

    ''' <summary>The main window, after Pokračovat is pressed once the activation window lets it be.</summary>
    Function Activated() As Form1
        If Not passed Then
            Dim reg = ActivationWindow()
            WaitFor(Function() Run(Function() reg.Button1.Enabled), 20)
            Click(reg.Button1)
            WaitFor(Function() Run(Function() Not reg.Visible))
            passed = True
        End If
        Return started
    End Function

    Function Run(Of T)(work As Func(Of T)) As T
        Return CType(started.Invoke(work), T)
    End Function

    Sub Run(work As Action)
        started.Invoke(work)
    End Sub

    Sub WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 10)
        Dim until = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > until Then Throw New TimeoutException()
            Thread.Sleep(50)
        Loop
    End Sub

    Sub Click(b As Button)
        Run(Sub() b.PerformClick())
    End Sub

    ''' <summary>Opens the note of the colour button b and writes text into it.</summary>
    Sub Write(b As Button, text As String)
        Click(b)
        Run(Sub() started.RichTextBox1.Text = text)
    End Sub

    ''' <summary>Clicks the link as a click does: LinkLabel raises LinkClicked with its link.</summary>
    Sub Follow(link As LinkLabel)
        Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Run(Sub() onLinkClicked.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))}))
    End Sub

    ''' <summary>The URLs that the program has handed to the browser ($BROWSER records them).</summary>
    Function Browsed() As String
        Return If(File.Exists(browsedFile), File.ReadAllText(browsedFile), "")
    End Function

    ''' <summary>Clicks b, then answers the modal dialog that the click opens with reply.</summary>
    Sub Answer(b As Button, reply As Action(Of Form))
        Dim f = started
        Dim isDialog As Func(Of Form, Boolean) = Function(d) d IsNot f AndAlso d.Visible
        Dim pending = f.BeginInvoke(New Action(Sub() b.PerformClick()))
        WaitFor(Function() Run(Function() Application.OpenForms.Cast(Of Form).Any(isDialog)))
        Run(Sub() reply(Application.OpenForms.Cast(Of Form).Last(isDialog)))
        f.EndInvoke(pending)
    End Sub

    ''' <summary>The folder that Form1 keeps the user's notes in.</summary>
    Function NotesFolder() As String
        Dim path = CStr(GetType(Form1).GetField("appath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(started))
        Return path.Replace("\"c, IO.Path.DirectorySeparatorChar)
    End Function

    ''' <summary>The file that Form1 keeps the note of this colour in.</summary>
    Function NoteFile(colour As String) As String
        Return IO.Path.Combine(NotesFolder(), colour & ".rtf")
    End Function

    Function NoteText(colour As String) As String
        Return File.ReadAllText(NoteFile(colour))
    End Function
End Module

''' <summary>Runs the tests in the order of their names: the program is started once for them all.</summary>
Public Class ByName
    Implements ITestCaseOrderer

    Public Function OrderTestCases(Of TTestCase As ITestCase)(testCases As IEnumerable(Of TTestCase)) As IEnumerable(Of TTestCase) Implements ITestCaseOrderer.OrderTestCases
        Return testCases.OrderBy(Function(c) c.TestMethod.Method.Name, StringComparer.Ordinal)
    End Function
End Class
