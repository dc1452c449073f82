Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's steps on the thread of the message loop, as the program runs, and
''' plays the user at every modal window that opens meanwhile: Answer gets each new one and says
''' whether it dealt with it; otherwise a message box gets OK and any other dialog Cancel.
''' The text of every message box shown is kept in Messages.
''' </summary>
Public Class Gui
    Public ReadOnly Messages As New List(Of String)
    Public Answer As Func(Of Form, Boolean) = Function(f) False
    Private ReadOnly Seen As New HashSet(Of Form)

    Public Shared Function MessageText(f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(field Is Nothing, Nothing, CStr(field.GetValue(f)))
    End Function

    ''' <summary>
    ''' One thread with a message loop serves every test, as the program has one: Mono's Windows
    ''' Forms context hands awaited work back to the thread that first used it.
    ''' </summary>
    Private Shared Ui As Control

    Private Shared Sub StartUi()
        If Ui IsNot Nothing Then Return
        Dim ready As New ManualResetEvent(False)
        Dim thread As New Thread(
            Sub()
                Ui = New Control()
                Dim handle = Ui.Handle
                ready.Set()
                Application.Run()
            End Sub) With {.IsBackground = True}
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        ready.WaitOne()
    End Sub

    Public Sub Run(steps As Action)
        StartUi()
        Dim failure As Exception = Nothing
        Dim finished As New ManualResetEvent(False)
        Ui.BeginInvoke(New Action(
            Sub()
                Dim timer As New Windows.Forms.Timer With {.Interval = 100}
                AddHandler timer.Tick, AddressOf Look
                timer.Start()
                Try
                    steps()
                Catch ex As Exception
                    failure = ex
                Finally
                    timer.Dispose()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        f.Dispose()
                    Next
                    finished.Set()
                End Try
            End Sub))
        If Not finished.WaitOne(TimeSpan.FromMinutes(3)) Then
            Throw New TimeoutException("the steps did not end; messages: " & String.Join(" | ", Messages))
        End If
        If failure IsNot Nothing Then Throw New Exception(failure.Message & " (messages: " & String.Join(" | ", Messages) & ")", failure)
        Dim failed = Messages.FirstOrDefault(Function(m) m.StartsWith("the answer failed"))
        If failed IsNot Nothing Then Throw New Exception(failed)
    End Sub

    ''' <summary>
    ''' The answer runs after this tick has returned, so that a window it opens in turn is seen by
    ''' a later tick.
    ''' </summary>
    Private Sub Look(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Visible AndAlso f.Modal AndAlso Seen.Add(f) Then
                ' a dialog that the program shows again is new then
                AddHandler f.VisibleChanged, Sub() If Not f.Visible Then Seen.Remove(f)
                Dim text As String = MessageText(f)
                If text IsNot Nothing Then Messages.Add(text)
                f.BeginInvoke(New Action(
                    Sub()
                        Try
                            If Not Answer(f) Then f.DialogResult = If(text IsNot Nothing, DialogResult.OK, DialogResult.Cancel)
                        Catch ex As Exception
                            Messages.Add("the answer failed: " & ex.ToString())
                            f.Close()
                        End Try
                    End Sub))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Starts the main window as the program does (its default instance), and waits until its
    ''' trial prompt has been answered, as a user does before anything else.
    ''' </summary>
    Public Shared Function StartMain() As Inicio
        Dim main = Global.P.Megasena.My.MyProject.Forms.Inicio
        main.Show()
        WaitFor(Function() Not main.TimerAtivar.Enabled)
        Return main
    End Function

    Public Shared Function GameFile(ParamArray lines() As String) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "jogo" & Guid.NewGuid().ToString("N") & ".txt")
        IO.File.WriteAllLines(path, lines)
        Return path
    End Function

    ''' <summary>
    ''' The file's lines go through ImportarTxt as after its Abrir dialog: preview, delimiter, OK.
    ''' </summary>
    Public Shared Function Import(path As String, delimiter As String) As Func(Of Form, Boolean)
        Return Function(f)
                   Dim dialog = TryCast(f, ImportarTxt)
                   If dialog Is Nothing Then Return False
                   dialog.TextBoxPath.Text = path
                   NomeJogo = IO.Path.GetFileName(path)
                   dialog.Carica10records(path)
                   dialog.Controls.Find(delimiter, True).OfType(Of RadioButton).Single().Checked = True
                   dialog.AssegnaListView()
                   dialog.ButtonOk.PerformClick()
                   Return True
               End Function
    End Function

    ''' <summary>
    ''' Answers Mono's print dialog with OK, for all pages or, where given, a page range.
    ''' </summary>
    Public Shared Function PressPrint(f As Form, Optional fromPage As Integer = 0, Optional toPage As Integer = 0) As Boolean
        If f.GetType().Name <> "DialogForm" OrElse f.Text <> "Print" Then Return False
        If fromPage > 0 Then
            Dim range = f.Controls.OfType(Of GroupBox).Single(Function(g) g.Text = "Print range")
            range.Controls.OfType(Of RadioButton).Single(Function(r) r.Text = "Pa&ges").Checked = True
            Dim boxes = range.Controls.OfType(Of TextBox).ToList()
            boxes(0).Text = fromPage.ToString()
            boxes(1).Text = toPage.ToString()
        End If
        f.Controls.OfType(Of Button).Single(Function(b) b.Text = "OK").PerformClick()
        Return True
    End Function

    ''' <summary>Starts the main window, loads the game (Carregar jogo), then opens the menu item.</summary>
    Public Shared Sub LoadAndOpen(menu As Func(Of Inicio, ToolStripMenuItem))
        Dim main = StartMain()
        main.MenuP_Abrir.PerformClick()
        menu(main).PerformClick()
    End Sub

    ''' <summary>
    ''' Opens a new window T as the program does (modal), where change sets and saves it, and closes
    ''' it; then opens another T and answers what read finds in it.
    ''' </summary>
    Public Function Reopen(Of T As {Form, New})(change As Action(Of T), read As Func(Of T, Decimal())) As Decimal()
        Dim found As Decimal() = Nothing, second As Boolean = False
        Answer = Function(f)
                     Dim window = TryCast(f, T)
                     If window Is Nothing Then Return False
                     If second Then found = read(window) Else change(window)
                     window.Close()
                     Return True
                 End Function
        Run(Sub()
                Call New T().ShowDialog()
                second = True
                Call New T().ShowDialog()
            End Sub)
        Return found
    End Function

    ''' <summary>Lets the message loop run until the condition holds, for at most 30 seconds.</summary>
    Public Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim limit = DateTime.Now.AddSeconds(30)
        Do Until condition()
            If DateTime.Now > limit Then Throw New TimeoutException("waited in vain")
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>A click on a control that has no PerformClick, as the mouse gives it.</summary>
    Public Shared Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Whether Mono's window system lets the user reach the form (no modal window holds it).</summary>
    Public Shared Function TakesInput(f As Form) As Boolean
        Dim hwnd = GetType(Form).Assembly.GetType("System.Windows.Forms.Hwnd")
        Dim window = hwnd.GetMethod("ObjectFromHandle").Invoke(Nothing, {f.Handle})
        Return CBool(hwnd.GetProperty("Enabled").GetValue(window))
    End Function

    ''' <summary>Types into the only text box of Visual Basic's InputBox and presses OK.</summary>
    Public Shared Function TypeInInputBox(f As Form, value As String) As Boolean
        If f.GetType() IsNot GetType(Form) Then Return False
        Dim box = f.Controls.OfType(Of TextBox)().Single()
        box.Text = value
        f.Controls.OfType(Of Button)().Single(Function(b) b.DialogResult = DialogResult.OK).PerformClick()
        Return True
    End Function
End Class
