Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's modal windows from a test: while an action runs, each window that opens
''' modally (a message box or a form shown with ShowDialog) is handed to the handler, which reads
''' it and closes it. Message texts are collected in Messages.
''' </summary>
Public Class Ui
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly seen As New HashSet(Of Form)

    ''' <summary>Runs action; every modal window is passed to handle (default: answer OK / close).</summary>
    Public Shared Function Run(action As Action, Optional handle As Func(Of Form, DialogResult) = Nothing) As Ui
        Dim ui As New Ui
        Using timer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub() ui.Tick(handle)
            timer.Start()
            action()
            timer.Stop()
        End Using
        AbsorbQuit()
        Return ui
    End Function

    Private Sub Tick(handle As Func(Of Form, DialogResult))
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Modal OrElse seen.Contains(f) OrElse Not f.Visible OrElse Not Loaded(f) Then Continue For
            seen.Add(f)
            Messages.Add(TextOf(f))
            Dim answer = If(handle Is Nothing, DialogResult.OK, handle(f))
            If answer <> DialogResult.None Then f.DialogResult = answer
        Next
    End Sub

    ''' <summary>
    ''' The program calls Application.Exit on some paths; under Mono that leaves a quit message that
    ''' would end the next modal window at once; handling the waiting messages takes it.
    ''' </summary>
    Private Shared Sub AbsorbQuit()
        For i = 1 To 10
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>False while the window's Load still runs (a wait dialog there lets this timer tick).</summary>
    Private Shared Function Loaded(f As Form) As Boolean
        Return CBool(GetType(Form).GetProperty("IsLoaded", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
    End Function

    ''' <summary>The title and every text shown on a window.</summary>
    Public Shared Function TextOf(c As Control) As String
        ' Mono's message box draws its text itself; the text is in the form's field msgbox_text.
        Dim drawn = c.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(c)
        Return c.Text & " " & If(drawn Is Nothing, "", drawn & " ") & String.Join(" ", c.Controls.Cast(Of Control).Select(Function(x) TextOf(x)))
    End Function

    ''' <summary>True when a collected message contains text.</summary>
    Public Function Said(text As String) As Boolean
        Return Messages.Any(Function(m) m.Contains(text))
    End Function

    ''' <summary>Raises a control's event as the user's key or focus change would (OnKeyDown, OnValidating, ...).</summary>
    Public Shared Sub Raise(c As Control, onEvent As String, e As EventArgs)
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>A fresh working folder for the files the program keeps beside it (login.txt, ...).</summary>
    Public Shared Function InNewFolder() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "talteNia-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsState.txt"), Path.Combine(dir, "WindowsState.txt")) ' shipped beside the program
        Environment.CurrentDirectory = dir
        Return dir
    End Function
End Class
