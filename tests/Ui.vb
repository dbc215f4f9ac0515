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
    ''' <summary>The innermost Run: only it answers windows, so a Run inside another's handler takes over until it ends.</summary>
    Private Shared current As Ui

    ''' <summary>Runs action; every modal window is passed to handle (default: answer OK / close).</summary>
    Public Shared Function Run(action As Action, Optional handle As Func(Of Form, DialogResult) = Nothing) As Ui
        Dim ui As New Ui, outer = current
        current = ui
        ui.seen.UnionWith(Application.OpenForms.Cast(Of Form)) ' windows already open belong to an outer Run
        Using timer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub() ui.Tick(handle)
            timer.Start()
            Try
                action()
            Finally
                timer.Stop()
                current = outer
            End Try
        End Using
        AbsorbQuit()
        Return ui
    End Function

    ''' <summary>Runs open; the form of type T that it shows modally goes to job once it has been shown
    ''' (its Load done), from the form's message loop, so the windows that job opens are answered OK too;
    ''' the form is closed after job if still open. A list of rows (FrmList) that open shows goes to pick,
    ''' which opens T from it, and is closed after. Every other window is answered OK. A failure in job
    ''' or pick fails the test.</summary>
    Public Shared Function Drive(Of T As Form)(open As Action, job As Action(Of T), Optional pick As Action(Of FrmList) = Nothing) As Ui
        Dim failed As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing, shown = False
        Dim later = Sub(f As Form, act As Action)
                        Dim go = Sub() f.BeginInvoke(Sub()
                                                         Try
                                                             act()
                                                         Catch ex As Exception
                                                             failed = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                                                         End Try
                                                         If Not f.IsDisposed AndAlso f.DialogResult = DialogResult.None Then f.DialogResult = DialogResult.Cancel
                                                     End Sub)
                        ' Mono marks a form shown (Shown raised) after its Load; a Load that pumps messages is still running here.
                        If CBool(GetType(Form).GetField("shown_raised", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)) Then go() Else AddHandler f.Shown, Sub() go()
                    End Sub
        Dim run = Ui.Run(open, Function(f)
                                   If TypeOf f Is FrmList AndAlso pick IsNot Nothing Then
                                       later(f, Sub() pick(CType(f, FrmList)))
                                   ElseIf TypeOf f Is T Then
                                       shown = True
                                       later(f, Sub() job(CType(f, T)))
                                   Else
                                       Return DialogResult.OK
                                   End If
                                   Return DialogResult.None
                               End Function)
        failed?.Throw()
        Assert.True(shown, GetType(T).Name & " was not shown")
        Return run
    End Function

    ''' <summary>A user's choice in a list of rows: the add button (number 0), or a double-click on the row whose key (first column) is number.</summary>
    Public Shared Sub Pick(list As FrmList, Optional number As Long = 0)
        If number = 0 Then list.SimpleButton1.PerformClick() : Return
        Dim rows = CType(list.GridControl1.DataSource, DataTable).Rows
        list.GridView1.FocusedRowHandle = rows.IndexOf(rows.Cast(Of DataRow).First(Function(r) CLng(r(0)) = number))
        Raise(list.GridControl1.Controls.OfType(Of DataGridView)().First(), "OnDoubleClick", EventArgs.Empty)
    End Sub

    Private Sub Tick(handle As Func(Of Form, DialogResult))
        If current IsNot Me Then Return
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
