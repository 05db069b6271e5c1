Imports System.Reflection
Imports System.Threading
Imports MwSt2017.My
Imports Application = System.Windows.Forms.Application

' Runs the program's forms on one UI thread for all tests, as the program runs them on its own, and
' drives them the way a user does: typed keys go through the form's key preview to the field.
Module Ui
    Private ReadOnly host As Control
    Private failure As Exception

    Private ReadOnly repo As String = IO.Path.GetDirectoryName(GetType(Ui).Assembly.Location)

    Sub New()
        Do Until IO.File.Exists(IO.Path.Combine(repo, "stubs", "services"))
            repo = IO.Path.GetDirectoryName(repo)
        Loop
        If Not Alone Then Services("start")
        ' The thread touches no field of this module while its initialiser waits for it.
        Dim ready As New ManualResetEventSlim, made As Control = Nothing
        Dim t As New Thread(Sub()
                                Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
                                Thread.CurrentThread.CurrentUICulture = Thread.CurrentThread.CurrentCulture
                                ' What a handler throws while the program runs fails the test that runs it.
                                AddHandler Application.ThreadException, Sub(sender, e) failure = If(failure, e.Exception)
                                made = New Control
                                made.CreateControl()
                                ready.Set()
                                ' Application.Exit, as the program's exit item calls it, ends the loop; the next
                                ' test starts the program again on the same thread.
                                Do
                                    Application.Run()
                                Loop
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.Wait()
        host = made
        ' The last test's windows close as the program's do at its end, tray icon and all. A process of
        ' its own ends as the program ends it, with what the program leaves open.
        If Not Alone Then AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Run(AddressOf CloseWindows)
    End Sub

    ''' <summary>Runs the action on the UI thread and rethrows what it throws.</summary>
    Sub Run(action As Action)
        Dim err As Exception = Nothing
        failure = Nothing
        host.Invoke(Sub()
                        Try
                            action()
                        Catch ex As Exception
                            err = ex
                        End Try
                    End Sub)
        err = If(failure, err)
        If err IsNot Nothing Then Throw New Exception(err.ToString(), err)
    End Sub

    ''' <summary>Starts or stops the stand-in servers: stubs/services with these words.</summary>
    Sub Services(command As String)
        Using run = Process.Start("bash", IO.Path.Combine(repo, "stubs", "services") & " " & command)
            run.WaitForExit()
            If run.ExitCode <> 0 Then Throw New InvalidOperationException("stubs/services " & command & " failed")
        End Using
    End Sub

    ''' <summary>Runs the steps in the window of type T once it shows, also in the modal loop of the
    ''' call that opens it; a window a failed step left open is closed.</summary>
    Sub During(Of T As Form)(steps As Action(Of T))
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim window = OpenForm(Of T)()
                                   If window Is Nothing OrElse Not window.Visible Then Return
                                   timer.Dispose()
                                   Try
                                       steps(window)
                                   Finally
                                       If window.Visible Then window.Dispose()
                                   End Try
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>A restart of the program: settings saved and every window closed, as at the
    ''' program's end, then the saved settings read again and the main window opened through the
    ''' application framework's default instance.</summary>
    Function Start() As Form1
        MySettings.Default.Save()
        CloseWindows()
        ' A closed modal window is only hidden: every default instance goes, the new start makes new ones.
        For Each window In MyProject.Forms.GetType().GetProperties()
            window.SetValue(MyProject.Forms, Nothing)
        Next
        MySettings.Default.Reload()
        MyProject.Forms.Form1.Show()
        Pump(100)
        Return MyProject.Forms.Form1
    End Function

    ''' <summary>Starts from the default settings, as a first start under a new user does.</summary>
    Function StartNew() As Form1
        CloseWindows()
        ' The tests run under their own HOME, so every settings store in it is the program's.
        For Each store In IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)).GetFiles("user.config", IO.SearchOption.AllDirectories)
            store.Delete()
        Next
        MySettings.Default.Reload()
        Return Start()
    End Function

    ''' <summary>Disposes every open window, as the program's end does.</summary>
    Sub CloseWindows()
        Application.OpenForms.Cast(Of Form).ToList().ForEach(Sub(f) f.Dispose())
    End Sub

    Sub Pump(ms As Integer)
        Dim watch = Stopwatch.StartNew()
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While watch.ElapsedMilliseconds < ms
    End Sub

    ''' <summary>Types the text into the control: each character goes to the form's key preview and
    ''' the control's KeyPress, and lands in the box unless a handler swallowed it.</summary>
    Sub Type(box As TextBoxBase, text As String)
        box.Focus()
        For Each c In text
            Dim m = Message.Create(box.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)
            Dim args = New Object() {m}
            Dim handled = CBool(GetType(Control).GetMethod("ProcessKeyMessage", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, args))
            If Not handled AndAlso AscW(c) >= 32 Then box.SelectedText = c
        Next
    End Sub

    ''' <summary>Presses a key combination on the form, as its menu shortcuts see it.</summary>
    Sub Press(form As Form, keys As Keys)
        Dim m = Message.Create(form.Handle, &H100, New IntPtr(keys And Keys.KeyCode), IntPtr.Zero)
        GetType(Form).GetMethod("ProcessCmdKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, New Object() {m, keys})
    End Sub

    ''' <summary>Answers the next modal dialog whose caption is given by clicking the button that
    ''' gives the result; what the dialog said is kept in shown.</summary>
    Sub Answer(caption As String, result As DialogResult, Optional shown As List(Of String) = Nothing)
        OnShow(caption, Sub(dialog)
                            shown?.Add(String.Join(vbLf, Texts(dialog)))
                            Dim button = Descendants(dialog).OfType(Of Button).FirstOrDefault(Function(b) b.DialogResult = result)
                            If button Is Nothing Then dialog.Close() Else button.PerformClick()
                        End Sub)
    End Sub

    ''' <summary>Runs the action on the window with that caption once it shows, a modal one too.</summary>
    Sub OnShow(caption As String, action As Action(Of Form))
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim window = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = caption AndAlso f.Visible)
                                   If window Is Nothing Then Return
                                   timer.Dispose()
                                   action(window)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>True in the process that <see cref="RunAlone"/> started: there the test drives a job
    ''' that ends the program's process.</summary>
    ReadOnly Property Alone As Boolean = Environment.GetEnvironmentVariable("MWST_ALONE") IsNot Nothing

    ''' <summary>Runs the named test of this assembly again in a process of its own, with the same
    ''' HOME and display, and gives that process's exit code; -1 if it has not ended after a minute.</summary>
    Function RunAlone(test As String) As Integer
        Dim runner = Environment.GetCommandLineArgs()(0)
        Dim info As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" -noappdomain -method ""{2}""", runner, GetType(Ui).Assembly.Location, test)) With {.UseShellExecute = False}
        info.EnvironmentVariables("MWST_ALONE") = "1"
        Using child = Process.Start(info)
            If child.WaitForExit(60000) Then Return child.ExitCode
            child.Kill()
            Return -1
        End Using
    End Function

    Function Descendants(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function

    Function Texts(parent As Control) As IEnumerable(Of String)
        Return Descendants(parent).Select(Function(c) c.Text)
    End Function

    ''' <summary>All text the window shows, one control a line.</summary>
    Function Shown(parent As Control) As String
        Return String.Join(vbLf, Texts(parent))
    End Function

    ''' <summary>A mouse click on a control that has no PerformClick.</summary>
    Sub Click(target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).FirstOrDefault()
    End Function
End Module
