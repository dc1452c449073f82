Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's steps on a thread of their own with a message loop, as the program runs, and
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

    Public Sub Run(steps As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(
            Sub()
                Dim timer As New Windows.Forms.Timer With {.Interval = 100}
                AddHandler timer.Tick, AddressOf Look
                timer.Start()
                Try
                    steps()
                Catch ex As Exception
                    failure = ex
                Finally
                    timer.Stop()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        If Not worker.Join(TimeSpan.FromMinutes(3)) Then
            worker.Abort()
            Throw New TimeoutException("the steps did not end; messages: " & String.Join(" | ", Messages))
        End If
        If failure IsNot Nothing Then Throw New Exception(failure.Message & " (messages: " & String.Join(" | ", Messages) & ")", failure)
    End Sub

    ''' <summary>
    ''' The answer runs after this tick has returned, so that a window it opens in turn is seen by
    ''' a later tick.
    ''' </summary>
    Private Sub Look(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Visible AndAlso f.Modal AndAlso Seen.Add(f) Then
                Dim text As String = MessageText(f)
                If text IsNot Nothing Then Messages.Add(text)
                f.BeginInvoke(New Action(
                    Sub()
                        If Not Answer(f) Then f.DialogResult = If(text IsNot Nothing, DialogResult.OK, DialogResult.Cancel)
                    End Sub))
            End If
        Next
    End Sub

    ''' <summary>Lets the message loop run until the condition holds, for at most 30 seconds.</summary>
    Public Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim limit = DateTime.Now.AddSeconds(30)
        Do Until condition()
            If DateTime.Now > limit Then Throw New TimeoutException("waited in vain")
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Types into the only text box of Visual Basic's InputBox and presses OK.</summary>
    Public Shared Function TypeInInputBox(f As Form, value As String) As Boolean
        If f.GetType() IsNot GetType(Form) Then Return False
        Dim box = f.Controls.OfType(Of TextBox)().Single()
        box.Text = value
        f.Controls.OfType(Of Button)().Single(Function(b) b.DialogResult = DialogResult.OK).PerformClick()
        Return True
    End Function
End Class
