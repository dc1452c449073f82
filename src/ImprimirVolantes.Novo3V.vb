' Works out where marks go on a printed slip and prints them. Each position is built from the
' form's up-down settings: a first-column offset, a column step, a row step and a base row for the
' count area. Numbers 1 to 60 map onto a grid of ten columns and six rows. A count is printed
' either as one special mark for 100 or as one mark per digit over two rows. A radio-button choice
' is turned into a contest count of 2, 4 or 8.
Imports System.Drawing.Printing
Partial Public Class ImprimirVolantes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each instance carries its own Byte array, which stays Nothing until it is assigned.
    ''' </summary>
    Public Structure TipoCol
        Dim Col() As Byte
    End Structure

    ''' <summary>
    ''' The column comes from the units position of N, and the row from its group of ten, offset
    ''' from ColGruppo. For example, N=23 gives a column of first column plus two column steps, and
    ''' a row of ColGruppo plus two row steps. N outside 1 to 60 matches no case, so both
    ''' coordinates stay 0.
    ''' </summary>
    Public Function AssegnaRectNovo3V(ByVal N As Byte, ByVal ColGruppo As Integer) As Rectangle

        Dim ColNumero, RigaNumero As Integer


        'individuazione colonna
        Select Case N
            Case 1, 11, 21, 31, 41, 51
                ColNumero = NUDprimaColonnaNovo3V.Value
            Case 2, 12, 22, 32, 42, 52
                ColNumero = NUDprimaColonnaNovo3V.Value + NUDtraColonneNovo3V.Value
            Case 3, 13, 23, 33, 43, 53
                ColNumero = NUDprimaColonnaNovo3V.Value + NUDtraColonneNovo3V.Value * 2
            Case 4, 14, 24, 34, 44, 54
                ColNumero = NUDprimaColonnaNovo3V.Value + NUDtraColonneNovo3V.Value * 3
            Case 5, 15, 25, 35, 45, 55
                ColNumero = NUDprimaColonnaNovo3V.Value + NUDtraColonneNovo3V.Value * 4
            Case 6, 16, 26, 36, 46, 56
                ColNumero = NUDprimaColonnaNovo3V.Value + NUDtraColonneNovo3V.Value * 5
            Case 7, 17, 27, 37, 47, 57
                ColNumero = NUDprimaColonnaNovo3V.Value + NUDtraColonneNovo3V.Value * 6
            Case 8, 18, 28, 38, 48, 58
                ColNumero = NUDprimaColonnaNovo3V.Value + NUDtraColonneNovo3V.Value * 7
            Case 9, 19, 29, 39, 49, 59
                ColNumero = NUDprimaColonnaNovo3V.Value + NUDtraColonneNovo3V.Value * 8
            Case 10, 20, 30, 40, 50, 60
                ColNumero = NUDprimaColonnaNovo3V.Value + NUDtraColonneNovo3V.Value * 9
        End Select
        'individuazione riga
        Select Case N
            Case 1 To 10
                RigaNumero = ColGruppo
            Case 11 To 20
                RigaNumero = ColGruppo + NUDtraRigheNovo3V.Value
            Case 21 To 30
                RigaNumero = ColGruppo + NUDtraRigheNovo3V.Value * 2
            Case 31 To 40
                RigaNumero = ColGruppo + NUDtraRigheNovo3V.Value * 3
            Case 41 To 50
                RigaNumero = ColGruppo + NUDtraRigheNovo3V.Value * 4
            Case 51 To 60
                RigaNumero = ColGruppo + NUDtraRigheNovo3V.Value * 5

        End Select
        Return New Rectangle(ColNumero, RigaNumero, TondoW, TondoH)


    End Function

    Public Function AssegnaRectCotasBolao100Novo3V() As Rectangle
        Dim ColonnaCEM, RigaCEM As Integer

        ColonnaCEM = NUDprimaColonnaNovo3V.Value
        ' The mark for 100 sits at the first column, two row steps below the count base row.
        RigaCEM = NUDcotasBolaoNovo3V.Value + NUDtraRigheNovo3V.Value * 2

        Return New Rectangle(ColonnaCEM, RigaCEM, TondoW, TondoH)

    End Function

    ''' <summary>
    ''' With L=0 the digit goes on the base row at column Numero-1. Any other L uses the next row at
    ''' column Numero. For example, digit "5" with L=1 lands at the first column plus five column
    ''' steps, one row down.
    ''' </summary>
    Public Function AssegnaRectCotasBolaoNNovo3V(ByVal N As String, ByVal L As Byte) As Rectangle
        Dim ColonnaN, RigaN AS Single
        Dim Numero As Byte
        Numero = Val(N)
        If L = 0 Then
            ColonnaN = NUDprimaColonnaNovo3V.Value + (NUDtraColonneNovo3V.Value * (Numero - 1))
            RigaN = NUDcotasBolaoNovo3V.Value

        Else
            ColonnaN = NUDprimaColonnaNovo3V.Value + (NUDtraColonneNovo3V.Value * (Numero))
            RigaN = NUDcotasBolaoNovo3V.Value + NUDtraRigheNovo3V.Value
        End If

        Return New Rectangle(ColonnaN, RigaN, TondoW, TondoH)

    End Function

    Public Sub StampaCotasBolaoNovo3V(Num As Byte, e As Printing.PrintPageEventArgs)
        Dim local As String
        If Num = 100 Then
            StampaSegno(e, AssegnaRectCotasBolao100Novo3V)

        Else
            ' For Num=25, the loop prints digit 2 with L=0 on the base row, then digit 5 with L=1
            ' on the row below.
            local = Trim(Format(Num, ""))
            ' N is both the character index and the L flag; a one-digit count uses the
            ' second-row placement.
            For N As Byte = 0 To local.Length - 1
                StampaSegno(e, AssegnaRectCotasBolaoNNovo3V(local(N), If(local.Length = 1, CByte(1), N)))
            Next

        End If
    End Sub


    ''' <summary>
    ''' If none of the three buttons is checked, no assignment runs, and the function returns the
    ''' Byte default of 0.
    ''' </summary>
    Public Function AssegnaTeimosinhaNovo3V() As Byte
        If RB2ConcursosNovo3V.Checked Then
            AssegnaTeimosinhaNovo3V = 2
        ElseIf RB4concursosNovo3V.Checked Then
            AssegnaTeimosinhaNovo3V = 4
        ElseIf RB8concursosNovo3V.Checked Then
            AssegnaTeimosinhaNovo3V = 8
        End If
    End Function




End Class
