' Lets the user mark six drawn numbers on a 6-by-10 grid of clickable labels and checks every
' stored column against them. Load builds the labels, paints them from the shared Risultato array
' and sets the check button, and each click updates Risultato before re-evaluating the button. The
' check button counts each column's hits, asks Vincite for three counts per winning column and
' adds a total row. Risultato is indexed by number minus one and holds either that number or 0, so
' the labels and the array must stay in step.
Imports System.Windows.Forms.DataGridView

Public Class Resultado

    Private Sub Resultado_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dispose()
    End Sub

    Private Sub Resultado_Load(sender As Object, e As EventArgs) Handles Me.Load
        Text = "P.Megasena - (Conferir resultado: " & NomeJogo & ")"
        ' Order matters: AssegnaImageResultado reads the panel's controls by index, so the labels
        ' must exist before it runs.
        DisegnaDezenasResultado()
        AssegnaImageResultado()
        AssegnaControlliSeColonneIsNothing()
    End Sub
    Public Sub AssegnaControlliSeColonneIsNothing()
        ' Counts the nonzero entries of Risultato, which is the number of numbers currently
        ' marked.
        Dim SommaCifre As Byte = 0

        For I As Byte = 0 To Risultato.Length - 1
            If Risultato(I) > 0 Then SommaCifre += 1
        Next

        LabelResSelecionadas.Text = SommaCifre

        ' Checking needs exactly six marked numbers and at least one column; any other count
        ' disables the button, including seven or more.
        If SommaCifre = 6 And ListaColonne.Count <> 0 Then
            ButtonConferirRisultato.Enabled = True
            Exit Sub
        End If

        ButtonConferirRisultato.Enabled = False
    End Sub
    Public Sub DisegnaDezenasResultado()
        Dim Left As Integer = 0
        Dim Top As Integer = 0
        Dim ContaNumero As Byte = 1
        ' Six rows of ten give the numbers 1 to 60 in reading order; number 23 lands in row 3,
        ' column 3, at Left 60 and Top 50.
        For Riga As Byte = 1 To 6
            For I As Byte = 1 To 10
                Dim L As New Label
                L.Name = "LabelRes" & Format(ContaNumero, "")
                L.Text = ContaNumero
                L.ForeColor = Color.Black
                L.BorderStyle = BorderStyle.FixedSingle
                L.Font = New Font(New FontFamily("Arial"), 8, FontStyle.Regular, GraphicsUnit.Point)
                L.Cursor = Cursors.Hand
                L.TextAlign = ContentAlignment.MiddleCenter
                L.Size = New Size(25, 20)
                L.Location = New Point(Left, Top)
                ' Every label shares the one toggle handler, which takes its number from the label
                ' text.
                AddHandler L.Click, AddressOf L_Click
                Me.PanelResultado.Controls.Add(L)
                Left += 30
                ContaNumero += 1
            Next
            Left = 0
            Top += 25 'Seconda Riga di Numeri
        Next

    End Sub

    ''' <summary>
    ''' Toggles the clicked number: label 23 maps to index 22, which becomes 23 and turns Tomato,
    ''' and a second click resets it to 0 and turns it Bisque; Risultato needs at least 60 entries.
    ''' </summary>
    Public Sub L_Click(sender As Object, e As EventArgs)
        If Risultato(Val(sender.text) - 1) = 0 Then
            sender.BackColor = Color.Tomato
            Risultato(Val(sender.text) - 1) = Val(sender.text)
        Else
            sender.BackColor = Color.Bisque
            Risultato(Val(sender.text) - 1) = 0
        End If

        ' Re-evaluated on every click so the button follows the running count of marked numbers.
        AssegnaControlliSeColonneIsNothing()

    End Sub
    Public Sub AssegnaImageResultado()
        For I As Byte = 0 To Risultato.Length - 1
            Dim L As New Label
            L = PanelResultado.Controls(I)
            If Risultato(I) > 0 Then
                L.BackColor = Color.Tomato
            Else
                L.BackColor = Color.Bisque
            End If
        Next

    End Sub

    Private Sub ButtonFechar_Click(sender As Object, e As EventArgs) Handles ButtonFechar.Click
        Close()
    End Sub

    Private Sub ButtonConferirRisultato_Click(sender As Object, e As EventArgs) Handles ButtonConferirRisultato.Click
        Try
            DGVresultado.Rows.Clear()

            Dim Acertos As Byte
            Dim SommaTotal(2) As Integer
            Dim PiuAlto As Integer = 0

            ' A column's hits are the entries that equal any value in Risultato, found by
            ' comparing every entry with every element.
            For I As Integer = 0 To ListaColonne.Count - 1
                Acertos = 0
                For J As Byte = 0 To ListaColonne.Item(I).Colonna.Length - 1
                    For K As Byte = 0 To Risultato.Length - 1
                        If ListaColonne.Item(I).Colonna(J) = Risultato(K) Then Acertos += 1
                    Next
                Next

                ' Tracks the best hit count over all columns, even those below the winning
                ' threshold.
                PiuAlto = Math.Max(PiuAlto, Acertos)

                ' Only columns with four or more hits get a row; the first cell shows the column's
                ' position counting from 1.
                If Acertos > 3 Then
                    Dim Vincite() As Integer = Me.Vincite(DezPerAposta, Acertos)

                    Dim R As New DataGridViewRow
                    R.CreateCells(DGVresultado)
                    R.Cells(0).Value = I + 1
                    R.Cells(1).Value = Vincite(0)
                    R.Cells(2).Value = Vincite(1)
                    R.Cells(3).Value = Vincite(2)
                    ' The three counts are summed across the winning columns for the closing total
                    ' row.
                    SommaTotal(0) += Vincite(0)
                    SommaTotal(1) += Vincite(1)
                    SommaTotal(2) += Vincite(2)
                    DGVresultado.Rows.Add(R)
                End If
            Next

            ' The total row is added even when no column won, showing zeros.
            Dim R1 As New DataGridViewRow
            R1.CreateCells(DGVresultado)
            R1.DefaultCellStyle.BackColor = Color.PaleGreen
            R1.Cells(0).Value = "Total"
            For I As Byte = 0 To SommaTotal.Length - 1
                R1.Cells(I + 1).Value = SommaTotal(I)
            Next
            DGVresultado.Rows.Add(R1)

            LabelMax.Text = PiuAlto
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try

    End Sub
    ''' <summary>
    ''' Returns three counts for a column of DJ numbers by hit count: for example DJ 8 with 6 hits
    ''' gives {1, 12, 15} and with 5 hits {0, 3, 15}.
    ''' </summary>
    Public Function Vincite(DJ As Byte, Acertos As Byte) As Integer()
        Select Case DJ

            Case 6
                Select Case Acertos
                    Case 5 : Return {0, 1, 0}
                    Case 6 : Return {1, 0, 0}
                    ' The caller only reaches this branch with 4 hits, since it filters out three
                    ' or fewer.
                    Case Else : Return {0, 0, 1}
                End Select

            Case 7
                Select Case Acertos
                    Case 5 : Return {0, 2, 5}
                    Case 6 : Return {1, 6, 0}
                    Case Else : Return {0, 0, 3}
                End Select

            Case 8
                Select Case Acertos
                    Case 5 : Return {0, 3, 15}
                    Case 6 : Return {1, 12, 15}
                    Case Else : Return {0, 0, 6}
                End Select

            Case 9
                Select Case Acertos
                    Case 5 : Return {0, 4, 30}
                    Case 6 : Return {1, 18, 45}
                    Case Else : Return {0, 0, 10}
                End Select

            Case 10
                Select Case Acertos
                    Case 5 : Return {0, 5, 50}
                    Case 6 : Return {1, 24, 90}
                    Case Else : Return {0, 0, 15}
                End Select

            Case 11
                Select Case Acertos
                    Case 5 : Return {0, 6, 75}
                    Case 6 : Return {1, 30, 150}
                    Case Else : Return {0, 0, 21}
                End Select

            Case 12
                Select Case Acertos
                    Case 5 : Return {0, 7, 105}
                    Case 6 : Return {1, 36, 225}
                    Case Else : Return {0, 0, 28}
                End Select

            Case 13
                Select Case Acertos
                    Case 5 : Return {0, 8, 140}
                    Case 6 : Return {1, 42, 315}
                    Case Else : Return {0, 0, 36}
                End Select

            Case 14
                Select Case Acertos
                    Case 5 : Return {0, 9, 180}
                    Case 6 : Return {1, 48, 420}
                    Case Else : Return {0, 0, 45}
                End Select

            ' Any DJ outside 6 to 14 falls here and uses the same three counts as DJ 15 would.
            Case Else
                Select Case Acertos
                    Case 5 : Return {0, 10, 225}
                    Case 6 : Return {1, 54, 540}
                    Case Else : Return {0, 0, 55}
                End Select

        End Select

    End Function

End Class
