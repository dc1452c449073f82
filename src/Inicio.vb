Imports System.IO
Imports System.Net
Imports System.Net.NetworkInformation
Imports Microsoft.Win32

Public Class Inicio

    'Abre evento Inicio Load
    Private Sub Inicio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LeggeRegistro() 'lê o caminho de import e valor das apostas simples
        DisegnaDezenas()
        Dim Chave As String = RegistroSenhaExiste()
        UsuarioAtivo = False
        If Chave = ChaveNullValue Then 'se não existe a senha
            StringaReg = "StringReg=new"
            TimerAtivar.Start()
        Else 'se existe
            Dim DecriptKey As String = Mid(DeCriptSenha(Chave), 1, 5)
            StringaReg = "StringReg=" & DecriptKey
            If DecriptKey = "block" Then
                TimerAtivar.Start()
            ElseIf DecriptKey = "ativa" Then
                MenuP_Ativar.Visible = False
                UsuarioAtivo = True
            ElseIf DecriptKey = "teste" Then
                Dim Senha As String = Mid(DeCriptSenha(Chave), 6)
                Dim Rst As String = WsAppP.LeggeNuovaSenhaSerialMegasena(Senha, TrovaMac, TrovaSerial, TrovaNomePc)
                nomeUsuario = Rst.Split(New String() {"|"}, StringSplitOptions.RemoveEmptyEntries)(0) 'ler nome do usuário
                Dim canale As String = Rst.Split(New String() {"|"}, StringSplitOptions.RemoveEmptyEntries)(1)
                If canale = "teste" Or canale = "ativa" Then
                    MenuP_Ativar.Visible = False
                    UsuarioAtivo = True
                Else
                    TimerAtivar.Start()
                End If
                SalvaRegistroSenha(DecriptKey & Senha)
            End If

        End If
        VerificaVersao()
    End Sub

    Sub VerificaVersao()
        Try
            Dim VersionInt As Integer = Val(My.Application.Info.Version.ToString.Replace(".", ""))
            Dim ReadVersion As String = WsAppP.LeggeVersionePmegasena(passwordWs)
            If ReadVersion <> "vazio" And Mid(ReadVersion, 1, 4) <> "erro" Then
                Dim VersionLetta As Integer = Val(ReadVersion)
                If VersionLetta > VersionInt Then 'nova versão disponível
                    Dim MenuItemNuovaVersione As New System.Windows.Forms.ToolStripMenuItem("Nova atualização", Nothing, AddressOf NuovaVersione_Click)
                    MenuItemNuovaVersione.Name = "Menup_Tsmi"
                    MenuItemNuovaVersione.BackColor = Color.Khaki
                    MenuP.Items.Add(MenuItemNuovaVersione)
                    NomeFileRemoto = "SetupPmegasena" & Format(VersionLetta) & ".msi"
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub NuovaVersione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim Risp As MsgBoxResult
            Risp = MsgBox("Baixar e instalar uma nova atualização do aplicativo P.Megasena no computador?", MsgBoxStyle.Information + MsgBoxStyle.OkCancel)
            If Risp = MsgBoxResult.Ok Then
                Dim Credenziali As NetworkCredential = New NetworkCredential("FTP_USER", "FTP_PASSWORD", "www.telmetec.example") 'dados ftp
                Dim PercorsoCartella As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Telmetec\Pmegasena"
                If Not Directory.Exists(PercorsoCartella) Then
                    Directory.CreateDirectory(PercorsoCartella)
                End If
                Dim LocalFile As String = PercorsoCartella & "\" & NomeFileRemoto
                Dim RemoteFile As Uri = New Uri("https://www.telmetec.example/Loterias/megasena/SetupW10/msi/" & NomeFileRemoto)
                My.Computer.Network.DownloadFile(RemoteFile, LocalFile, Credenziali, True, 10000, True)
                If File.Exists(LocalFile) Then
                    Process.Start(LocalFile)
                    Me.Dispose()
                Else
                    MsgBox("O arquivo " & NomeFileRemoto & " no caminho " & PercorsoCartella & ", não existe!", MsgBoxStyle.Critical)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Sub VerificarAtalho() 'verifica se já foi feito o atalho e se não existe ele cria o atalho da área de trabalho

        If CollegamentoCreato() = False Then
            Dim Name As String = "Pmegasena.appref-ms"
            Dim Sorgente As String = My.Computer.FileSystem.SpecialDirectories.Desktop & "\" & Name
            Dim Destinazione As String = My.Computer.FileSystem.SpecialDirectories.Programs & "\Telmetec\" & Name
            If File.Exists(Destinazione) Then
                File.Copy(Destinazione, Sorgente)
                SalvaRegistroCollegamento()
                SHChangeNotify(&H8000000, 0, Nothing, Nothing) 'Atualiza Icones sem Reiniciar
            End If
        End If
    End Sub

    'verifica se o atalho já foi feito
    Function CollegamentoCreato() As Boolean
        Try
            Const pathRegistro As String = "Software\P.Megasena"
            Dim registro As RegistryKey = Registry.CurrentUser.CreateSubKey(pathRegistro)
            Dim ValoreReg As String = registro.GetValue("ShortCut", "0")
            registro.Close()
            If ValoreReg = 0 Then
                Return False
            End If
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    'grava o valor do atalho feito
    Sub SalvaRegistroCollegamento()
        Try
            Const pathRegistro As String = "Software\P.Megasena"
            Dim registro As RegistryKey = Registry.CurrentUser.CreateSubKey(pathRegistro)
            registro.SetValue("ShortCut", "1")
            registro.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub MacAddress()
        'legge mac address
        Dim AdpT As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()
        Dim Codice As String
        For I As Byte = 0 To AdpT.Length - 1
            Codice = AdpT(I).GetPhysicalAddress().ToString()
        Next
        Dim ObjI, objO As Object
        Dim Serial As String
        ObjI = Nothing
        Serial = Nothing
        ObjI = GetObject("winmgmts:").InstancesOf("Win32_BaseBoard")
        For Each objO In ObjI
            Serial += objO.SerialNumber
        Next
    End Sub

    Public Function RegistroSenhaExiste() As String

        Try
            Dim chave As Microsoft.Win32.RegistryKey
            chave = Registry.CurrentUser.CreateSubKey(pathRegistro)
            Dim leitura As String = chave.GetValue(nomeChave, chaveNullValue)
            chave.Close()
            Return leitura
        Catch ex As Exception
            Return chaveNullValue 'retorna senha nula se não existe
        End Try
    End Function

    Private Sub TimerAtivar_Tick(sender As Object, e As EventArgs) Handles TimerAtivar.Tick
        TimerAtivar.Stop()
        VerificaSenha()
    End Sub


    Private Sub MenuP_Ativar_Click(sender As Object, e As EventArgs) Handles MenuP_Ativar.Click
        VerificaSenha()
    End Sub

    Function TrovaNomePc() As String
        Try
            Return My.Computer.Name
        Catch ex As Exception
            Return "hidden"
        End Try
    End Function

    Function TrovaMac() As String
        Dim AdpT As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()
        Try
            Return AdpT(0).GetPhysicalAddress().ToString
        Catch ex As Exception
            Return "hidden"
        End Try
    End Function

    Function TrovaSerial() As String
        Try
            Dim ObjI, objO As Object
            Dim Serial As String
            ObjI = Nothing
            Serial = Nothing
            ObjI = GetObject("winmgmts:").InstancesOf("Win32_BaseBoard")
            For Each objO In ObjI
                Serial += objO.SerialNumber
            Next
            Return Serial
        Catch ex As Exception
            Return "hidden"
        End Try


    End Function

    Public Sub SalvaRegistroSenha(S As String)
        Try
            Dim registro As RegistryKey = Registry.CurrentUser.CreateSubKey(pathRegistro)
            registro.SetValue(nomeChave, CriptarSenha(S))
            registro.Close()
        Catch ex As Exception
        End Try
    End Sub

    Sub VerificaSenha()
        If Ativar.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim Mac As String = TrovaMac()
            Dim Serial As String = TrovaSerial()
            Dim NomePc As String = TrovaNomePc()
            UsuarioAtivo = False
            Dim Rst As String = WsAppP.LeggeNuovaSenhaSerialMegasena(Ativar.Senha, Mac, Serial, NomePc)
            nomeUsuario = Rst.Split(New String() {"|"}, StringSplitOptions.RemoveEmptyEntries)(0) 'ler nome do usuário
            Dim canale As String = Rst.Split(New String() {"|"}, StringSplitOptions.RemoveEmptyEntries)(1)
            If canale = "ativa" Or canale = "teste" Then
                'salva senha nova no registro
                SalvaRegistroSenha(canale & Ativar.Senha)
                UsuarioAtivo = True
                MenuP_Ativar.Visible = False
                MsgBox("Aplicativo ativado!", MsgBoxStyle.Information)
            ElseIf canale = "senhaerrada" Then
                MsgBox("Senha não reconhecida!", MsgBoxStyle.Exclamation)
            ElseIf canale = "maxpc" Then
                MsgBox("Já estão cadastrados dois computadores!", MsgBoxStyle.Exclamation)
            ElseIf canale = "erro" Or canale = "block" Then
                MsgBox("Erro! Contatar o vendedor.", MsgBoxStyle.Critical)
            End If
        End If
    End Sub

    Function CriptarSenha(S As String) As String
        Dim Codice As String = "4512434"
        Dim Z As Byte = 0
        Dim RitornoS As String = ""
        Dim RandomChar As New Random
        For I As Byte = 0 To S.Length - 1
            If Z >= Codice.Length Then Z = 0
            For C As Byte = 0 To Val(Codice(Z))
                RitornoS = RitornoS & Chr(RandomChar.Next(65, 90))
            Next
            RitornoS = RitornoS & Chr(Asc(S(I)) + Val(Codice(Z)))
            Z = Z + 1
        Next
        Return RitornoS
    End Function

    Function DeCriptSenha(S As String) As String
        Dim Codice As String = "4512434"
        Dim Z As Byte = 0
        Dim RitornoS As String = ""
        Do
            For I As Byte = 0 To Codice.Length - 1
                For C As Byte = 0 To Val(Codice(I))
                    Z = Z + 1
                Next
                If Z > S.Length - 1 Then GoTo Fine
                RitornoS = RitornoS & Chr(Asc(S(Z)) - Val(Codice(I)))
                Z = Z + 1
            Next
        Loop Until Z > S.Length - 1
Fine:
        Return RitornoS
    End Function

    Function Fpass() As String 'gera senha randômica de 30 caracteres
        Dim Ritorno As String
        Dim S As String = ""
        Dim RNumero As New Random
        Dim Rvalore As New Random
        Dim Da As Byte
        Dim A As Byte
        Dim I As Integer
        For I = 1 To 30
            Select Case Rvalore.Next(1, 3)
                Case 1
                    Da = 48
                    A = 57
                Case 2
                    Da = 65
                    A = 90
                Case 3
                    Da = 97
                    A = 122
            End Select
            S = S & Chr(RNumero.Next(Da, A))
        Next
        Ritorno = UCase(S)
        Return Ritorno
    End Function

    Sub DisegnaDezenas()

        Dim PosX As Integer = 0
        Dim PosY As Integer = 0
        Dim ValDez As Byte = 1
        Try
            For I As Byte = 1 To 6
                For C As Byte = 1 To 10

                    Dim LabelDez As New Label
                    LabelDez.Name = "LabelDez" & Format(ValDez)
                    LabelDez.Text = ValDez
                    LabelDez.ForeColor = Color.Black
                    LabelDez.BackColor = Color.Bisque
                    LabelDez.Font = New Font(New FontFamily("Arial"), 8, FontStyle.Bold, GraphicsUnit.Point)
                    LabelDez.TextAlign = ContentAlignment.MiddleCenter
                    LabelDez.Size = New Size(25, 20)
                    LabelDez.BorderStyle = BorderStyle.FixedSingle
                    LabelDez.Location = New Point(PosX, PosY)
                    PanelDezenas.Controls.Add(LabelDez)
                    PosX = PosX + 30
                    ValDez = ValDez + 1
                Next
                PosX = 0
                PosY = PosY + 25
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Sub AssegnaImageDezenas() 'atribui valore grafico alla Label foto
        For I As Byte = 0 To ArrayDez.Length - 1
            Dim LabelDez As New Label
            LabelDez = PanelDezenas.Controls(I)
            LabelDez.Font = New Font(New FontFamily("Arial"), 9, FontStyle.Bold, GraphicsUnit.Point)
            LabelDez.ForeColor = Color.Black
            If ArrayDez(I) = 1 Then
                LabelDez.BackColor = Color.Tomato
                If ArrayFisse(I) = 1 Then 'verifica se è un numero fisso
                    LabelDez.ForeColor = Color.DarkBlue
                    LabelDez.Font = New Font(New FontFamily("Arial"), 9, FontStyle.Underline Or FontStyle.Bold, GraphicsUnit.Point)
                End If

            Else
                LabelDez.BackColor = Color.Bisque
            End If

        Next
    End Sub

    Private Sub MenuP_Abrir_Click(sender As Object, e As EventArgs) Handles MenuP_Abrir.Click
        If ImportarTxt.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If ListaColonne.Count <> 0 Then
                Me.Text = "P.Megasena" & " - Jogo carregado: " & NomeJogo
                MenuP_Imprimir_PapelA4.Enabled = True
                MenuP_Imprimir_Volantes.Enabled = True
                Dim ContFisse As Byte = 0
                Dim ContDezMassima As Byte = 0
                ApostasCarregadas = ListaColonne.Count
                LabelCarregadas.Text = ApostasCarregadas
                CostoColonna = CalcolaCostoAposta()
                LabelCusto.Text = CalcolaCusto(ApostasCarregadas)
                LabelDezenasPorAposta.Text = DezPerAposta
                For I As Byte = 0 To ArrayDez.Length - 1
                    ArrayDez(I) = 0 : ArrayFisse(I) = 1
                Next
                For C As Integer = 0 To ListaColonne.Count - 1
                    For I As Byte = 0 To ArrayDez.Length - 1
                        Dim Val As Byte = I + 1
                        Dim Index As Integer = System.Array.IndexOf(ListaColonne(C).Colonna, Val)
                        If Index = -1 Then 'se chegou até aqui não pode tornar mais a dezena fixa
                            ArrayFisse(I) = 0
                        Else
                            ArrayDez(I) = 1 'se chegou até aqui coloca a dezena para exibir
                        End If

                    Next
                Next

                'se sopravivveram nesse array é porque são numeros fissi
                For I As Byte = 0 To ArrayFisse.Length - 1
                    If ArrayDez(I) = 1 Then ContDezMassima = ContDezMassima + 1
                    If ArrayFisse(I) = 1 Then ContFisse = ContFisse + 1
                Next
                LabelNumDezenas.Text = ContDezMassima
                LabelDezenasFixas.Text = ContFisse
                AssegnaImageDezenas()
            End If
        Else
            If ApostasCarregadas = 0 Then ListaColonne.Clear()
        End If
        ImportarTxt.Dispose()
    End Sub

    Sub LeggeRegistro()
        Try
            Const pathRegistro As String = "Software\P.Megasena"
            Dim registro As RegistryKey = Registry.CurrentUser.CreateSubKey(pathRegistro)
            PercorsoCartellaTxt = registro.GetValue("PathTxt", My.Computer.FileSystem.SpecialDirectories.MyDocuments)
            ValoreAposta6 = registro.GetValue("Custo", 4.5)
            CostoColonna = CalcolaCostoAposta()
            TextBoxCustoApostaSimples.Text = Module1.CalcolaCusto(1)
            registro.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BMudarCustoAposta_Click(sender As Object, e As EventArgs) Handles BMudarCustoAposta.Click
        Try
            ValoreAposta6 = InputBox("Custo aposta simples", , ValoreAposta6)
            CostoColonna = CalcolaCostoAposta()
            If ApostasCarregadas > 0 Then LabelCusto.Text = CalcolaCusto(ApostasCarregadas)
            TextBoxCustoApostaSimples.Text = Format(ValoreAposta6, "0.00")

            Const pathRegistro As String = "Software\P.Megasena"
            Dim registro As RegistryKey = Registry.CurrentUser.CreateSubKey(pathRegistro)
            registro.SetValue("Custo", ValoreAposta6)
            registro.Close()
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    Private Sub ButtonSair_Click(sender As Object, e As EventArgs) Handles ButtonSair.Click
        Me.Close()
    End Sub


    Private Sub MenuP_Imprimir_Volantes_Click(sender As Object, e As EventArgs) Handles MenuP_Imprimir_Volantes.Click

        ImprimirVolantes.ShowDialog()
    End Sub

    Private Sub MenuP_Imprimir_PapelA4_Click(sender As Object, e As EventArgs) Handles MenuP_Imprimir_PapelA4.Click
        ImprimirPapelA4.ShowDialog()
    End Sub

    Private Sub MenuP_Imprimir_Online_Click(sender As Object, e As EventArgs) Handles MenuP_Imprimir_Online.Click
        ImprimirOnline.ShowDialog()
    End Sub

    Private Sub MenuP_Conferir_Click(sender As Object, e As EventArgs) Handles MenuP_Conferir.Click
        Resultado.ShowDialog()
    End Sub

    Private Sub LinkLabelTelmetec_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelTelmetec.LinkClicked
        ApriLink("https://www.telmetec.example")
    End Sub

    Private Sub MenuP_About_Click(sender As Object, e As EventArgs) Handles MenuP_About.Click
        About.ShowDialog()
    End Sub


    Private IncTimerReg As Byte
    Private Sub Inicio_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown

        IncTimerReg = 0
        TimerReg.Start()
    End Sub

    Private Sub Inicio_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        TimerReg.Stop()
    End Sub

    Private Sub TimerReg_Tick(sender As Object, e As EventArgs) Handles TimerReg.Tick
        If IncTimerReg = 5 And My.Computer.Keyboard.CtrlKeyDown And My.Computer.Keyboard.AltKeyDown And My.Computer.Keyboard.CapsLock = True Then
            FormOculto.ShowDialog()
        End If
        IncTimerReg += 1
        If IncTimerReg >= 10 Then
            TimerReg.Stop()
        End If
    End Sub

    Private NomeFileRemoto As String
    Private Declare Function SHChangeNotify Lib "Shell32.dll" (ByVal wEventID As Int32, ByVal uFlags As Int32, ByVal dwItem1 As Int32, ByVal dwItem2 As Int32) As Int32


End Class
