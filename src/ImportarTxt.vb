' Lets the user pick a delimited text file of number combinations, preview its first lines as
' columns, and import the lines that pass validation into ListaColonne. Choosing a file, or
' changing the header, delimiter or consecutive-delimiter options, reloads Array10R through
' Carica10records and rebuilds the preview through AssegnaListView. That rebuild also sets Len,
' the field count every imported line must match. ButtonOk_Click rereads the whole file with the
' same delimiter rules, checks each field, stores the folder, sets DezPerAposta to Len and closes
' the dialog with OK; InCaricamento links its loop to FormClosing.
Imports System.IO
Public Class ImportarTxt
    ''' <summary>
    ''' Holds up to eight trimmed lines from the file, after any header line, for the preview;
    ''' Nothing until a file has been read.
    ''' </summary>
    Private Array10R() As String
    Private Col As Integer
    ''' <summary>
    ''' True while ButtonOk_Click is reading the file; FormClosing checks it to refuse a close
    ''' during loading.
    ''' </summary>
    Private InCaricamento As Boolean = False
    ''' <summary>
    ''' Field count of the first preview line, set by AssegnaListView; ButtonOk_Click rejects any
    ''' line with a different count, and it becomes DezPerAposta.
    ''' </summary>
    Private Len As Byte = 0

    ''' <summary>
    ''' A close during loading is cancelled with a beep. The flag is cleared here, but the load loop
    ''' sets it again on each line, so closing stays blocked until the loop ends.
    ''' </summary>
    Private Sub ImportarTxt_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If InCaricamento = True Then
            InCaricamento = False
            e.Cancel = True
            Beep()
        End If

    End Sub

    ''' <summary>
    ''' Fills the empty preview panel with one blank bordered label; AssegnaListView clears it once
    ''' there are lines to show.
    ''' </summary>
    Private Sub ImportarTxt_Load(ByVal M As Object, e As EventArgs) Handles MyBase.Load
        Dim L As New Label
        L.Size = New Size(PanelPre.Width, PanelPre.Height)
        L.AutoSize = False
        L.Location = New Point(0, 0)
        L.BorderStyle = BorderStyle.FixedSingle
        L.BackColor = Color.White

        PanelPre.Controls.Add(L)

    End Sub

    Private Sub ButtonCancelar_Click(ByVal M As Object, e As EventArgs) Handles ButtonCancelar.Click
        InCaricamento = False
        Close()

    End Sub

    ''' <summary>
    ''' NomeJogo is set to the bare file name only when the preview loads without an exception.
    ''' </summary>
    Private Sub ButtonAbrir_Click(ByVal M As Object, e As EventArgs) Handles ButtonAbrir.Click
        Dim NomeFile As String

        OpenFileDialogTxt.InitialDirectory = PercorsoCartellaTxt
        If OpenFileDialogTxt.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBoxPath.Text = OpenFileDialogTxt.FileName
            NomeFile = TextBoxPath.Text
            If File.Exists(NomeFile) Then
                Try
                    Carica10records(NomeFile)
                    AssegnaListView()
                    NomeJogo = New FileInfo(OpenFileDialogTxt.FileName).Name
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try

            Else
                MsgBox("Arquivo não encontrado!", MsgBoxStyle.Information)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Toggling the header option changes which lines Carica10records keeps, so the preview is
    ''' reread from disk and not just redrawn.
    ''' </summary>
    Private Sub CbCabecalho_CheckedChanged(sender As Object, e As EventArgs) Handles CbCabecalho.CheckedChanged
        If Not File.Exists(TextBoxPath.Text) Then Return
        Carica10records(TextBoxPath.Text)
        AssegnaListView()
    End Sub

    ''' <summary>
    ''' Reads at most eight lines after skipping one header line when CbCabecalho is checked; the
    ''' array grows one slot per kept line, so a short file gives a short array.
    ''' </summary>
    Sub Carica10records(Path As String)
        Dim SrEg As StreamReader = Nothing
        Dim Hs As Integer = 0
        Dim Lh As Integer
        Dim Rw As String
        Dim Cbx As Integer = 0

        SrEg = New StreamReader(Path)
        If CbCabecalho.Checked = True Then
            Lh = 1
        Else
            Lh = 0
        End If

        ' Clears the old preview so an empty file leaves Array10R as Nothing and AssegnaListView
        ' draws nothing.
        Array10R = Nothing
        While Not SrEg.EndOfStream
            Rw = Trim(SrEg.ReadLine)
            ' Hs counts every line read and Lh is 0 or 1, so with a header the first line (Hs = 0)
            ' is skipped.
            If Hs >= Lh Then
                ReDim Preserve Array10R(Cbx)
                Array10R(Cbx) = Rw
                Cbx = Cbx + 1
                If Cbx = 8 Then Exit While
            End If
            Hs = Hs + 1
        End While
        SrEg.Close()

    End Sub

    ''' <summary>
    ''' Collapses each run of the delimiter into one copy and keeps all other characters, e.g.
    ''' "1;;2;;;3" with ';' gives "1;2;3". Ds counts delimiters seen in a row; only the first of a
    ''' run is copied.
    ''' </summary>
    Function EliminaDelimitadoresDuplos(S As String, D As Char) As String
        Dim Ds As Integer = 0
        Dim Rt As String = ""

        For I As Integer = 0 To S.Length - 1
            If S(I) = D Then
                If Ds = 0 Then
                    Rt &= S(I)
                    Ds += 1
                End If
            Else
                Rt &= S(I)
                Ds = 0
            End If
        Next

        Return Rt
    End Function

    ''' <summary>
    ''' Redraws the preview: one label per field of the first line, side by side, then each line's
    ''' fields appended to the matching label as a new text row. Any error is shown in a message box
    ''' and the preview stays as far as it got.
    ''' </summary>
    Sub AssegnaListView()
        Try
            If IsNothing(Array10R) = False Then
                Dim X() As String
                Dim w As Single
                Dim x0 As Single = 0
                Dim y0 As Single = 0
                Dim Cb As Byte = 0
                Dim Dl As Char = AssegnaDelimit()

                PanelPre.Controls.Clear()
                Len = 0
                For I As Byte = 0 To Array10R.Length - 1
                    If CbDelimConsec.Checked = True Then
                        X = EliminaDelimitadoresDuplos(Array10R(I), Dl).Split(Dl)
                    Else
                        X = Array10R(I).Split(Dl)
                    End If

                    ' Only the first line decides the column count (Len) and the labels; later
                    ' lines with more fields lose the extra ones through the Math.Min bound.
                    If Cb = 0 Then
                        Cb = 1
                        Dim Lb As Label
                        Len = X.Length

                        For J As Integer = 0 To X.Length - 1
                            Lb = New Label
                            Lb.Name = "LP" & Format(J, "")
                            Lb.Text = ""
                            ' Each column gets an equal share of the panel width, e.g. a 300-pixel
                            ' panel and 6 fields give 50-pixel labels at x = 0, 49, 98, because x0
                            ' advances by w - 1 and neighbouring borders overlap by one pixel.
                            Lb.Size = New Size(PanelPre.Width / X.Length, PanelPre.Height)
                            w = Lb.Size.Width
                            Lb.Location = New Point(x0, y0)
                            x0 += w - 1
                            Lb.AutoSize = False
                            Lb.BorderStyle = BorderStyle.FixedSingle
                            Lb.BackColor = Color.White
                            PanelPre.Controls.Add(Lb)
                        Next
                    End If

                    For J As Integer = 0 To Math.Min(X.Length, Len) - 1
                        Dim L As New Label
                        ' Labels are found again by the "LP" name given above, so the naming must
                        ' match the lookup.
                        L = PanelPre.Controls("LP" & Format(J, ""))
                        L.Text &= X(J) & vbCrLf
                    Next

                Next

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the delimiter of the checked radio button; for the custom option the text box text
    ''' is converted to a Char.
    ''' </summary>
    Function AssegnaDelimit() As Char
        Dim Dr As Char

        If RbTabulacao.Checked = True Then
            Dr = vbTab
        ElseIf RbVirgula.Checked = True Then
            Dr = ","
        ElseIf RbPontoVirgula.Checked = True Then
            Dr = ";"
        ElseIf RbEspaco.Checked = True Then
            Dr = " "
        ElseIf RbHifen.Checked = True Then
            Dr = "-"
        ElseIf RbOutroCaracter.Checked = True Then
            Dr = TextBoxCaracter.Text

        End If

        Return Dr
    End Function

    ''' <summary>
    ''' CheckedChanged fires on both the radio being cleared and the one being set, so each handler
    ''' redraws only for the newly checked one, once per change.
    ''' </summary>
    Private Sub RbTabulacao_CheckedChanged(sender As Object, e As EventArgs) Handles RbTabulacao.CheckedChanged
        If RbTabulacao.Checked = True Then AssegnaListView()

    End Sub

    Private Sub RbVirgula_CheckedChanged(sender As Object, e As EventArgs) Handles RbVirgula.CheckedChanged
        If RbVirgula.Checked = True Then AssegnaListView()

    End Sub

    Private Sub RbPontoVirgula_CheckedChanged(sender As Object, e As EventArgs) Handles RbPontoVirgula.CheckedChanged
        If RbPontoVirgula.Checked = True Then AssegnaListView()

    End Sub

    Private Sub RbEspaco_CheckedChanged(sender As Object, e As EventArgs) Handles RbEspaco.CheckedChanged
        If RbEspaco.Checked = True Then AssegnaListView()

    End Sub

    Private Sub RbHifen_CheckedChanged(sender As Object, e As EventArgs) Handles RbHifen.CheckedChanged
        If RbHifen.Checked = True Then AssegnaListView()
    End Sub

    Private Sub RbOutroCaracter_CheckedChanged(sender As Object, e As EventArgs) Handles RbOutroCaracter.CheckedChanged
        If RbOutroCaracter.Checked = True Then AssegnaListView()

    End Sub

    ''' <summary>
    ''' Typing a custom delimiter affects the preview only while that option is selected.
    ''' </summary>
    Private Sub TextBoxCaracter_TextChanged(sender As Object, e As EventArgs) Handles TextBoxCaracter.TextChanged
        If RbOutroCaracter.Checked = True Then AssegnaListView()

    End Sub

    ''' <summary>
    ''' Asks whether to continue, showing counts of accepted and rejected combinations, and returns
    ''' OK or Cancel.
    ''' </summary>
    Function Messaggio(Lok As Integer, Lno As Integer) As DialogResult

        Return MsgBox("Combinações carregadas corretamente: " & Lok & vbCrLf &
                      "Combinações não reconhecidas: " & Lno & vbCrLf & vbCrLf &
                      "Continuar?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question)

    End Function

    Private Sub ButtonOk_Click(ByVal M As Object, e As EventArgs) Handles ButtonOk.Click
        Dim NomeFile As String = TextBoxPath.Text
        Dim SrEg As StreamReader = Nothing

        If File.Exists(NomeFile) = True Then
            Try
                InCaricamento = True
                AssegnaControlliInizioCaricamento()
                SrEg = New StreamReader(NomeFile)
                Dim Hs As Integer = 0
                Dim Cnt As Integer = 0
                Dim Str() As String = Nothing
                Dim Ln As String
                Dim rr As String
                Dim Cv As String

                ListaColonne.Clear()
                Dim Dlm As Char = AssegnaDelimit()
                Col = 0

                While Not SrEg.EndOfStream
                    InCaricamento = True
                    ' Lets queued UI events run between lines, which is how a close request can
                    ' reach FormClosing during the loop.
                    My.Application.DoEvents()
                    rr = Trim(SrEg.ReadLine)
                    ' Skips the first file line when it is marked as a header; Hs still counts it,
                    ' so messages report true file line numbers (Hs + 1).
                    If Not (CbCabecalho.Checked = True And Hs = 0) Then
                        If CbDelimConsec.Checked = True Then
                            Ln = EliminaDelimitadoresDuplos(rr, Dlm)
                        Else
                            Ln = rr
                        End If

                        Str = Ln.Split(Dlm)
                        ' Len comes from the preview, so without a preview it is 0 and every line
                        ' fails this count check.
                        If Str.Length <> Len Then
                            Cnt += 1
                            ' With CbEliminarLinhas checked, rejected lines are skipped silently;
                            ' otherwise the user can drop the line or cancel, and cancelling
                            ' discards everything read so far.
                            If CbEliminarLinhas.Checked = False Then
                                If MsgBox("Valor não reconhecido na linha: " & Format(Hs + 1, "") & vbCrLf & vbCrLf &
                                           "Excluir a linha especificada e continuar?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question) = MsgBoxResult.Cancel Then
                                    ListaColonne.Clear()
                                    SrEg.Close()
                                    InCaricamento = True
                                    AssegnaControlliFineCaricamento()
                                    Return
                                End If
                            End If
                        Else
                            ' Records the field count of the first accepted line past the first
                            ' file line.
                            If Hs > 0 And Col = 0 Then Col = Str.Length
                            For j As Byte = 0 To Str.Length - 1
                                If Not IsNumeric(Str(j)) Then
                                    Cnt += 1
                                    If CbEliminarLinhas.Checked = False Then
                                        If MsgBox("Valor não reconhecido na linha: " & Format(Hs + 1, "") & vbCrLf & vbCrLf &
                                       "Excluir a linha especificada e continuar?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question) = MsgBoxResult.Cancel Then
                                            ListaColonne.Clear()
                                            SrEg.Close()
                                            InCaricamento = True
                                            AssegnaControlliFineCaricamento()
                                            Return
                                        End If
                                    End If
                                    GoTo ProssimaLinha
                                ElseIf Val(Str(j)) > 60 Or Val(Str(j)) = 0 Then
                                    Cnt += 1
                                    If CbEliminarLinhas.Checked = False Then
                                        If MsgBox("Valor não reconhecido na linha: " & Format(Hs + 1, "") & vbCrLf & vbCrLf &
                               "Excluir a linha especificada e continuar?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question) = MsgBoxResult.Cancel Then
                                            ListaColonne.Clear()
                                            SrEg.Close()
                                            InCaricamento = True
                                            AssegnaControlliFineCaricamento()
                                            Return
                                        End If
                                    End If
                                    GoTo ProssimaLinha
                                End If
                            Next
                            ' Reached only when every field passed, so a line is added whole or
                            ' not at all.
                            ListaColonne.Add(AddColonnaExeclListString(Str))
                        End If
                    End If

ProssimaLinha:
                    Hs += 1
                    ' Without an active user, reading stops after four file lines, header
                    ' included.
                    If UsuarioAtivo = False And Hs >= 4 Then Exit While
                End While

                Cv = ""
                If UsuarioAtivo = False Then
                    Cv = vbCrLf & vbCrLf & "O aplicativo P.Megasena não foi ativado!"
                End If

                InCaricamento = False
                PathNomeSistema = TextBoxPath.Text
                MsgBox("Combinações carregadas corretamente: " & ListaColonne.Count & vbCrLf & "Combinações não reconhecidas: " & Cnt & Cv, MsgBoxStyle.Information)
                ' Setting DialogResult closes the modal dialog and reports success to the caller.
                DialogResult = Windows.Forms.DialogResult.OK

            Catch ex As Exception
                ListaColonne.Clear()
                InCaricamento = False
                AssegnaControlliFineCaricamento()
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Finally
                If SrEg IsNot Nothing Then SrEg.Close()

            End Try

            ' Runs after the Try, so the folder is saved even when loading failed or was cancelled
            ' by an exception.
            SalvaPercorsoCartellaTxt(NomeFile)
            DezPerAposta = Len

        Else
            MsgBox("Arquivo não encontrado!", MsgBoxStyle.Information)
            InCaricamento = True
        End If
    End Sub

    Private Sub CbDelimConsec_CheckedChanged(sender As Object, e As EventArgs) Handles CbDelimConsec.CheckedChanged
        AssegnaListView()

    End Sub

    Sub AssegnaControlliInizioCaricamento()
        PanelControlli.Enabled = False
        PanelPre.Enabled = False
        ButtonOk.Enabled = False

    End Sub

    Sub AssegnaControlliFineCaricamento()
        PanelControlli.Enabled = True
        PanelPre.Enabled = True
        ButtonOk.Enabled = True

    End Sub

    ''' <summary>
    ''' Remembers the file's folder in PercorsoCartellaTxt, used as the open dialog's start folder,
    ''' and in the "PathTxt" value of a key under HKEY_CURRENT_USER. CreateSubKey opens the key if
    ''' it already exists.
    ''' </summary>
    Sub SalvaPercorsoCartellaTxt(NomeFile As String)
        Try
            Dim Fi As New System.IO.FileInfo(NomeFile)

            PercorsoCartellaTxt = Fi.DirectoryName
            Const R_C As String = "Software\P.Megasena"
            Dim R_S_K As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(R_C)

            R_S_K.SetValue("PathTxt", PercorsoCartellaTxt)

            R_S_K.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

End Class
