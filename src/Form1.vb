' Lotto stake-and-payout calculator form. The user sets how many numbers are played
' (NumericUpDown1), how many must come out (NumericUpDown8), a stake for each outcome
' (NumericUpDown2 to 7), a tax percent (NumericUpDown9) and the ambetto draws (NumericUpDown10).
' Calcolo_Ricavi turns these into net winnings using MATRICE_QUOTE's quote tables and combination
' counts. The ambetto figure depends on Ennupla_Reale_Gioco: when the input-box handler has stored
' real numbers, Genera_AMBETTI lists neighbour pairs and their count divides the payout; otherwise
' a theoretical count from combinazioni_semplici is used. Correttivo_Tasse is shared state that
' MATRICE_QUOTE writes and the ambetto formulas read, so a quote lookup must run first for them to
' reflect the current tax.
Imports System.IO
''' <summary>
''' All logic sits on the form and reads and writes controls directly instead of passing values, so
''' most methods depend on the current control state and on the results of earlier calls.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Net-of-tax factor multiplied into every quote; 0.94 means 6% tax. MATRICE_QUOTE overwrites
    ''' it on each call as (100 - tax) / 100, and the ambetto formulas read whatever the last call
    ''' left, so the default only holds until the first lookup.
    ''' </summary>
    Public Correttivo_Tasse As Single = 0.94
    ''' <summary>
    ''' Dot-separated numbers actually played, e.g. "10.20.35", stored by the input-box handler
    ''' after validation. An empty string means none were given, and Calcolo_Ricavi then falls back
    ''' to the theoretical pair count; NumericUpDown1_Click clears it.
    ''' </summary>
    Public Ennupla_Reale_Gioco As String = ""

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Lotto Calculator v." & Application.ProductVersion
        ' Under Mono, clicks on NumericUpDown1's text box and arrows stay with those parts; this
        ' hands them on to NumericUpDown1_Click, as Windows raises the control's own Click.
        For Each Parte As Control In NumericUpDown1.Controls
            AddHandler Parte.Click, AddressOf NumericUpDown1_Click
        Next
    End Sub

    ''' <summary>
    ''' Builds the ambetto list for a dot-separated play. For each played number N and each other
    ''' played number M, it pairs N with M-1 and M+1, wrapping 1 to 90 and 90 to 1, and drops any
    ''' neighbour that is N itself or any played number. Entries are "NN.CC" joined by "|". Example
    ''' "10.20": N=10 gives 10.19 and 10.21, N=20 gives 20.09 and 20.11, four entries. A single
    ''' number or an empty string gives "".
    ''' </summary>
    Public Function Genera_AMBETTI(ByVal Previsione As String) As String

        ' An empty play splits to one empty part; it is removed from the others list at once, so
        ' no conversion runs and "" is returned. Any other part must be a whole number from 1 to
        ' 90, because the Int16 and Byte conversions below throw otherwise, which is why the
        ' input-box handler validates first.
        Dim Giocata_Originale As String() = Previsione.Split(".")

        ' Numeri_Giocati is only enumerated while Altri_Numeri is edited inside the loop, so the
        ' list being enumerated is never changed.
        Dim Numeri_Giocati As New ArrayList
        Dim Altri_Numeri As New ArrayList
        Dim Ambetto_Finale As String = ""
        Dim Check_Duplicati As Integer = 0

        For Each Numeri_Estrazione In Giocata_Originale
            Numeri_Giocati.Add(Numeri_Estrazione)
            Altri_Numeri.Add(Numeri_Estrazione)
        Next


        For Each Numeri_Estrazione In Numeri_Giocati

            ' Removes the first string equal to N so N is not paired with its own neighbours; if a
            ' number were duplicated, the other copy would stay and count as an other number.
            Altri_Numeri.Remove(Numeri_Estrazione)

            For Each Altro_Numero In Altri_Numeri

                ' Implicit string-to-number conversion, so a part such as "05" gives 5.
                Dim Valore_Altro_Numero As Int16 = Altro_Numero

                Dim Valore_Ambetto_Ritardo As Int32 = Valore_Altro_Numero + 1
                Dim Valore_Ambetto_Anticipo As Int32 = Valore_Altro_Numero - 1

                ' Wraparound: M=1 gives neighbours 90 and 2, and M=90 gives 89 and 1.
                If Valore_Altro_Numero = 1 Then
                    Valore_Ambetto_Anticipo = 90
                End If

                If Valore_Altro_Numero = 90 Then
                    Valore_Ambetto_Ritardo = 1
                End If

                ' Skips the neighbour when it is N itself, as with adjacent numbers: in "10.11",
                ' for N=10 and M=11 the lower neighbour 10 is dropped and only 10.12 is kept, and
                ' for N=11 only 11.09.
                If Valore_Ambetto_Anticipo <> CByte(Numeri_Estrazione) Then
                    Check_Duplicati = 0
                    ' Counts the played numbers equal to the candidate, with each string converted
                    ' for a numeric comparison; any match means the neighbour is itself in play,
                    ' so no entry is added.
                    For Each Numero_Presente In Giocata_Originale
                        If Valore_Ambetto_Anticipo = Numero_Presente Then
                            Check_Duplicati = Check_Duplicati + 1
                        End If
                    Next

                    If Check_Duplicati = 0 Then
                        ' Format "00" pads to two digits, so 9 becomes "09", and the trailing "|"
                        ' is trimmed after the loops. The same entry can be appended twice: in
                        ' "10.12.14", both 12+1 and 14-1 give 10.13, and callers count each copy.
                        Ambetto_Finale = Ambetto_Finale & Format(Val(Numeri_Estrazione), "00") & "." & Format(Valore_Ambetto_Anticipo, "00") & "|"
                        Check_Duplicati = 0
                    End If
                End If

                ' Same test for the upper neighbour, with the same duplicate check against the
                ' whole play.
                If Valore_Ambetto_Ritardo <> CByte(Numeri_Estrazione) Then
                    Check_Duplicati = 0
                    For Each Numero_Presente In Giocata_Originale
                        If Valore_Ambetto_Ritardo = Numero_Presente Then
                            Check_Duplicati = Check_Duplicati + 1
                        End If
                    Next
                    If Check_Duplicati = 0 Then
                        Ambetto_Finale = Ambetto_Finale & Format(Val(Numeri_Estrazione), "00") & "." & Format(Valore_Ambetto_Ritardo, "00") & "|"
                        Check_Duplicati = 0
                    End If
                End If

            Next
            ' Refills the others list with every played number, so the next N starts from the full
            ' set before its own removal.
            Altri_Numeri.Clear()

            For Each Numero_Originale In Giocata_Originale
                Altri_Numeri.Add(Numero_Originale)
            Next
        Next

        ' Drops the final "|". With no entries the string stays empty, and the callers' Split with
        ' RemoveEmptyEntries then yields zero pairs.
        If Ambetto_Finale.Length > 0 Then
            Ambetto_Finale = Strings.Left(Ambetto_Finale, Ambetto_Finale.Length - 1)
        End If

        Return Ambetto_Finale

    End Function
    ''' <summary>
    ''' Returns the taxed quote for outcome Esito (1 estratto to 5 cinquina) when Ennupla numbers
    ''' are played. Each entry is the base quote divided by C(Ennupla, Esito): 4500 / C(4,3) = 1125,
    ''' and 250 / C(3,2) = 83.33. Example: Esito 2, Ennupla 3, Tassazione 8 gives a factor of 0.92
    ''' and 83.33 × 0.92 ≈ 76.66. An Esito outside 1 to 5 returns 0, and an Ennupla above 10 raises
    ''' IndexOutOfRangeException on the lookup.
    ''' </summary>
    Public Function MATRICE_QUOTE(ByVal Esito As Byte, ByVal Ennupla As Byte, ByVal Tassazione As Single) As Single

        Dim Quote As Single = 0
        ' Set before the tables are filled, so every entry uses the current tax and later readers
        ' of Correttivo_Tasse see this value. Tassazione 6 gives 0.94; 0 gives 1, the gross quote.
        Correttivo_Tasse = (100 - Tassazione) / 100

        ' Only the table for the chosen Esito is filled; the others stay all zero and are not
        ' read.
        Dim Quote_estratto(0 To 10) As Single
        Dim Quote_ambo(0 To 10) As Single
        Dim Quote_terno(0 To 10) As Single
        Dim Quote_quaterna(0 To 10) As Single
        Dim Quote_cinquina(0 To 10) As Single


        Select Case Esito
            Case 1
                Quote_estratto(0) = 0
                ' Estratto pays from one played number up, and each later entry is this base
                ' divided by the count, e.g. 11.232 / 3 ≈ 3.74.
                Quote_estratto(1) = 11.232 * Correttivo_Tasse
                Quote_estratto(2) = 5.61 * Correttivo_Tasse
                Quote_estratto(3) = 3.74 * Correttivo_Tasse
                Quote_estratto(4) = 2.8 * Correttivo_Tasse
                Quote_estratto(5) = 2.24 * Correttivo_Tasse
                Quote_estratto(6) = 1.87 * Correttivo_Tasse
                Quote_estratto(7) = 1.6 * Correttivo_Tasse
                Quote_estratto(8) = 1.4 * Correttivo_Tasse
                Quote_estratto(9) = 1.24 * Correttivo_Tasse
                Quote_estratto(10) = 1.12 * Correttivo_Tasse

                ' Ennupla 0 selects the zero entry, so playing no numbers returns 0.
                Quote = Quote_estratto(Ennupla)

            Case 2
                ' Fewer played numbers than the outcome needs cannot win it, so those entries are
                ' 0; here 0 and 1 numbers for an ambo.
                Quote_ambo(0) = 0
                Quote_ambo(1) = 0
                Quote_ambo(2) = 250 * Correttivo_Tasse
                Quote_ambo(3) = 83.33 * Correttivo_Tasse
                Quote_ambo(4) = 41.66 * Correttivo_Tasse
                Quote_ambo(5) = 25 * Correttivo_Tasse
                Quote_ambo(6) = 16.66 * Correttivo_Tasse
                Quote_ambo(7) = 11.9 * Correttivo_Tasse
                Quote_ambo(8) = 8.92 * Correttivo_Tasse
                Quote_ambo(9) = 6.94 * Correttivo_Tasse
                Quote_ambo(10) = 5.55 * Correttivo_Tasse

                Quote = Quote_ambo(Ennupla)

            Case 3

                Quote_terno(0) = 0
                Quote_terno(1) = 0
                Quote_terno(2) = 0
                Quote_terno(3) = 4500 * Correttivo_Tasse
                Quote_terno(4) = 1125 * Correttivo_Tasse
                Quote_terno(5) = 450 * Correttivo_Tasse
                Quote_terno(6) = 225 * Correttivo_Tasse
                Quote_terno(7) = 128.57 * Correttivo_Tasse
                Quote_terno(8) = 80.35 * Correttivo_Tasse
                Quote_terno(9) = 53.57 * Correttivo_Tasse
                Quote_terno(10) = 37.5 * Correttivo_Tasse

                Quote = Quote_terno(Ennupla)

            Case 4

                Quote_quaterna(0) = 0
                Quote_quaterna(1) = 0
                Quote_quaterna(2) = 0
                Quote_quaterna(3) = 0
                Quote_quaterna(4) = 120000 * Correttivo_Tasse
                Quote_quaterna(5) = 24000 * Correttivo_Tasse
                Quote_quaterna(6) = 8000 * Correttivo_Tasse
                Quote_quaterna(7) = 3428.57 * Correttivo_Tasse
                Quote_quaterna(8) = 1714.28 * Correttivo_Tasse
                Quote_quaterna(9) = 952.38 * Correttivo_Tasse
                Quote_quaterna(10) = 571.42 * Correttivo_Tasse

                Quote = Quote_quaterna(Ennupla)

            Case 5

                Quote_cinquina(0) = 0
                Quote_cinquina(1) = 0
                Quote_cinquina(2) = 0
                Quote_cinquina(3) = 0
                Quote_cinquina(4) = 0
                Quote_cinquina(5) = 6000000 * Correttivo_Tasse
                Quote_cinquina(6) = 1000000 * Correttivo_Tasse
                Quote_cinquina(7) = 285714.28 * Correttivo_Tasse
                Quote_cinquina(8) = 107142.85 * Correttivo_Tasse
                Quote_cinquina(9) = 47619.04 * Correttivo_Tasse
                Quote_cinquina(10) = 23809.52 * Correttivo_Tasse

                Quote = Quote_cinquina(Ennupla)

        End Select

        'restituisco il dato
        Return Quote
    End Function
    ''' <summary>
    ''' Computes the net winnings for each outcome and writes them to Label17 to Label22 and the
    ''' status totals. It returns them reordered as {ambetto, estratto, ambo, terno, quaterna,
    ''' cinquina}, the layout Testo_Finestra_Testo indexes. When fewer numbers are played than the
    ''' Sortita (NumericUpDown8), nothing is computed, no label changes and six zeros come back.
    ''' </summary>
    Public Function Calcolo_Ricavi() As Single()

        Dim Ricavi(0 To 5) As Single

        If NumericUpDown1.Value >= NumericUpDown8.Value Then

            Dim Estratto_Moltiplicatore As Byte = 0
            Dim Ambo_Moltiplicatore As Byte = 0
            Dim Terno_Moltiplicatore As Byte = 0
            Dim Quaterna_Moltiplicatore As Byte = 0
            Dim Cinquina_Moltiplicatore As Byte = 0

            ' The multipliers are the counts of winning combinations when Sortita numbers come
            ' out, C(Sortita, r): Sortita 3 gives 3 estratti, 3 ambi and 1 terno, and Sortita 5
            ' gives 5, 10, 10, 5 and 1. A value outside 1 to 5 leaves every multiplier 0.
            Select Case NumericUpDown8.Value
                Case 1

                    Estratto_Moltiplicatore = 1
                    Ambo_Moltiplicatore = 0
                    Terno_Moltiplicatore = 0
                    Quaterna_Moltiplicatore = 0
                    Cinquina_Moltiplicatore = 0

                Case 2

                    Estratto_Moltiplicatore = 2
                    Ambo_Moltiplicatore = 1
                    Terno_Moltiplicatore = 0
                    Quaterna_Moltiplicatore = 0
                    Cinquina_Moltiplicatore = 0

                Case 3

                    Estratto_Moltiplicatore = 3
                    Ambo_Moltiplicatore = 3
                    Terno_Moltiplicatore = 1
                    Quaterna_Moltiplicatore = 0
                    Cinquina_Moltiplicatore = 0

                Case 4

                    Estratto_Moltiplicatore = 4
                    Ambo_Moltiplicatore = 6
                    Terno_Moltiplicatore = 4
                    Quaterna_Moltiplicatore = 1
                    Cinquina_Moltiplicatore = 0

                Case 5

                    Estratto_Moltiplicatore = 5
                    Ambo_Moltiplicatore = 10
                    Terno_Moltiplicatore = 10
                    Quaterna_Moltiplicatore = 5
                    Cinquina_Moltiplicatore = 1

            End Select

            'Calcolo Ricavo ES =========================================================================================================================================================================================================================================
            If NumericUpDown8.Value >= 1 Then
                ' Net estratto = combinations × stake × quote. Example: 3 played, Sortita 2, stake
                ' 1, tax 6 gives 2 × 1 × (3.74 × 0.94) ≈ 7.03. This call also sets
                ' Correttivo_Tasse from NumericUpDown9, which the ambetto formulas below rely on.
                Ricavi(0) = (Estratto_Moltiplicatore * NumericUpDown2.Value) * MATRICE_QUOTE(1, NumericUpDown1.Value, NumericUpDown9.Value)
                Label17.Text = Format(Ricavi(0), "0.00")
            Else
                Ricavi(0) = 0
                Label17.Text = "0,00"
            End If
            'Calcolo Ricavo Ambo =======================================================================================================================================================================================================================================
            If NumericUpDown8.Value >= 2 Then
                Ricavi(1) = (Ambo_Moltiplicatore * NumericUpDown3.Value) * MATRICE_QUOTE(2, NumericUpDown1.Value, NumericUpDown9.Value)
                Label18.Text = Format(Ricavi(1), "0.00")
            Else
                Ricavi(1) = 0
                Label18.Text = "0,00"
            End If
            'Calcolo Ricavo Terno ======================================================================================================================================================================================================================================
            If NumericUpDown8.Value >= 3 Then
                Ricavi(2) = (Terno_Moltiplicatore * NumericUpDown4.Value) * MATRICE_QUOTE(3, NumericUpDown1.Value, NumericUpDown9.Value)
                Label19.Text = Format(Ricavi(2), "0.00")
            Else
                Ricavi(2) = 0
                Label19.Text = "0,00"
            End If
            'Calcolo Ricavo Quaterna ===================================================================================================================================================================================================================================
            If NumericUpDown8.Value >= 4 Then
                Ricavi(3) = (Quaterna_Moltiplicatore * NumericUpDown5.Value) * MATRICE_QUOTE(4, NumericUpDown1.Value, NumericUpDown9.Value)
                Label20.Text = Format(Ricavi(3), "0.00")
            Else
                Ricavi(3) = 0
                Label20.Text = "0,00"
            End If
            'Calcolo Ricavo Cinquina ===================================================================================================================================================================================================================================
            If NumericUpDown8.Value >= 5 Then
                Ricavi(4) = (Cinquina_Moltiplicatore * NumericUpDown6.Value) * MATRICE_QUOTE(NumericUpDown8.Value, NumericUpDown1.Value, NumericUpDown9.Value)
                Label21.Text = Format(Ricavi(4), "0.00")
            Else
                Ricavi(4) = 0
                Label21.Text = "0,00"
            End If
            'Calcolo Ricavo Ambetto=====================================================================================================================================================================================================================================

            Dim Ennupla_Ambetti As String = Genera_AMBETTI(Ennupla_Reale_Gioco)
            ' The pair list is rebuilt from the stored play on every run. Splitting on "|" with
            ' RemoveEmptyEntries gives zero elements for an empty list, so Length is the pair
            ' count, repeated entries included.
            Dim Giocata_Ambetto As String() = Ennupla_Ambetti.Split({"|"c}, StringSplitOptions.RemoveEmptyEntries)

            Label26.Text = Ennupla_Ambetti

            If Ennupla_Reale_Gioco <> "" Then

                ' This counts the generated pairs. A single number has none, and then the
                ' ambetto pays 0.
                Dim Combinazioni_Reali As Int32 = Giocata_Ambetto.Length

                Label27.Text = "Numeri in gioco: " & Ennupla_Reale_Gioco & " - combinazioni reali: " & Combinazioni_Reali
                ' Net ambetto = stake × tax factor × (draws × 260) / pairs, using the factor left
                ' by the quote lookups above. Example "10.20": 4 pairs, stake 1, 1 draw, tax 6
                ' gives 1 × 0.94 × 260 / 4 = 61.10.
                Ricavi(5) = If(Combinazioni_Reali = 0, 0, NumericUpDown7.Value * Correttivo_Tasse * ((CSng(NumericUpDown10.Value) * 260) / Combinazioni_Reali))
                Label22.Text = Format(Ricavi(5), "0.00")
            Else

                ' Without real numbers, the estimate needs at least one ambetto draw and two
                ' played numbers; with fewer than two, combinazioni_semplici returns 0, and the
                ' guard keeps that zero out of the divisor.
                If NumericUpDown10.Value > 0 And NumericUpDown1.Value > 1 Then

                    ' Four per unordered pair, because the generator emits at most four entries
                    ' for each pair {a, b}: a with b-1 and b+1, and b with a-1 and a+1. Example: 3
                    ' numbers give 4 × 3 = 12.
                    Dim Combinazioni_Teoriche_Ipotizzate As Int32 = 4 * combinazioni_semplici(NumericUpDown1.Value, 2)
                    Label27.Text = "Per il calcolo degli ambetti, inserisci i numeri in gioco. Combinazioni teoriche: " & Combinazioni_Teoriche_Ipotizzate
                    Ricavi(5) = NumericUpDown7.Value * Correttivo_Tasse * ((CSng(NumericUpDown10.Value) * 260) / Combinazioni_Teoriche_Ipotizzate)
                    ' CheckBox2 gates the hint and error message boxes; the exit confirmations and
                    ' the input-validation prompts are shown regardless.
                    If CheckBox2.Checked = True Then
                        MsgBox("Ricorda: per il calcolo delle combinzioni reali degli ambetti" & vbCrLf &
                               "occorre inserire i numeri che realmente vuoi giocare.")
                    End If
                    Label22.Text = Format(Ricavi(5), "0.00")

                Else

                    Label22.Text = "0,00"
                    Ricavi(5) = 0

                End If


            End If

            'Totali Spese e ricavi ======================================================================================================================================================================================================================================

            Dim Spese_Stimate As Decimal = NumericUpDown2.Value + NumericUpDown3.Value + NumericUpDown4.Value + NumericUpDown5.Value + NumericUpDown6.Value + NumericUpDown7.Value
            ' The returns total is read back from the label texts, so it uses the two-decimal
            ' values shown rather than the unrounded Ricavi; all six labels are written earlier in
            ' this call.
            Dim Ricavo_Singolo_dai_label As Single = CSng(Label17.Text) + CSng(Label18.Text) + CSng(Label19.Text) + CSng(Label20.Text) + CSng(Label21.Text) + CSng(Label22.Text)

            ToolStripStatusLabel2.Text = Format(Spese_Stimate, "0.00")
            ToolStripStatusLabel4.Text = Format(Ricavo_Singolo_dai_label, "0.00")
            ' The net gain subtracts all six stakes, including stakes on outcomes above the
            ' Sortita, whose returns are 0.
            ToolStripStatusLabel6.Text = Format(Ricavo_Singolo_dai_label - Spese_Stimate, "0.00")


        End If

        ' Index 0 is the ambetto and 1 to 5 are estratto to cinquina; Testo_Finestra_Testo depends
        ' on this order.
        Return {Ricavi(5), Ricavi(0), Ricavi(1), Ricavi(2), Ricavi(3), Ricavi(4)}

    End Function
    ''' <summary>
    ''' Validates, then recalculates. The played numbers must be at least the Sortita and the total
    ''' stake at least 1, and either failure zeroes every stake. Only the first failure exits before
    ''' the key file check; the stake failure and the normal path both reach CONTROLLA_SERIALE.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If NumericUpDown1.Value < NumericUpDown8.Value Then

            If CheckBox2.Checked = True Then
                MsgBox("Controllare: i Numeri giocati (" & NumericUpDown1.Value & ") inferiori a quelli della Sortita (" & NumericUpDown8.Value & ").")
            End If

            Reset_Quote()
            Exit Sub

        Else

            ' Calcola_Spesa_Live returns the boxed Decimal sum of the six stakes, so 0.50 + 0.50
            ' passes while 0.90 alone fails.
            If Calcola_Spesa_Live() < 1 Then

                If CheckBox2.Checked = True Then
                    MsgBox("La puntata minima al Lotto è di 1,00 euro; la massima di 200,00 euro." & vbCrLf & "Valorizzare le caselle delle quote.")
                End If

                ' Setting the stakes to 0 fires the ValueChanged handlers, which refresh the
                ' spending label.
                Reset_Quote()

            Else

                ' Recalculation happens inside Testo_Finestra_Testo, so the result labels update
                ' even when the summary window is off.
                Testo_Finestra_Testo()

            End If
        End If

        ' TopMost is cleared first so this form does not stay above Form3 once it is shown for a
        ' failed key check.
        If CONTROLLA_SERIALE() = False Then
            Me.TopMost = False
            Form3.Show()
        End If

    End Sub
    ''' <summary>
    ''' Always recalculates through Calcolo_Ricavi, then builds a summary in Form4 only when
    ''' CheckBox1 is checked. Ricavi(0) is the ambetto and Ricavi(1) to Ricavi(5) are estratto to
    ''' cinquina. The three totals cover the five classic outcomes, the same with the ambetto in
    ''' place of the estratto, and all six together.
    ''' </summary>
    Public Sub Testo_Finestra_Testo()

        Dim Ricavi() As Single = Calcolo_Ricavi()

        If CheckBox1.Checked = True Then

            Dim SUGGERIMENTI_simbolici As String = "I numeri In gioco sono " & NumericUpDown1.Value & "." & vbCrLf & "Le puntate consigliate (sempre a somma simbolica di 1 euro) sono quindi:" & vbCrLf &
            "Estratto: " & Format(NumericUpDown2.Value, "€0.00") & " con un ricavo netto di " & Format(Ricavi(1), "€0.00") & "; " & vbCrLf &
            "Ambo:     " & Format(NumericUpDown3.Value, "€0.00") & " con un ricavo netto di " & Format(Ricavi(2), "€0.00") & "; " & vbCrLf &
            "Terno:    " & Format(NumericUpDown4.Value, "€0.00") & " con un ricavo netto di " & Format(Ricavi(3), "€0.00") & "; " & vbCrLf &
            "Quaterna: " & Format(NumericUpDown5.Value, "€0.00") & " con un ricavo netto di " & Format(Ricavi(4), "€0.00") & "; " & vbCrLf &
            "Cinquina: " & Format(NumericUpDown6.Value, "€0.00") & " con un ricavo netto di " & Format(Ricavi(5), "€0.00") & "." & vbCrLf &
            "Il ricavo netto totale è di " & Format((Ricavi(1) + Ricavi(2) + Ricavi(3) + Ricavi(4) + Ricavi(5)), "€0.00") & vbCrLf & vbCrLf &
            "Se i numeri giocati sono almeno due, è possibile sostituire la quota dell'Estratto (la cui vincita sarebbe di " & Format(Ricavi(1), "€0.00") &
            ") con la stessa quota (" & Format(NumericUpDown2.Value, "€0.00") & ") puntandola sull'Ambetto (quota attuale disposta: " & Format(NumericUpDown7.Value, "€0.00") & ") con un ricavo netto di (" & Format(Ricavi(0), "€0.00") &
            "). Considerando la sortita di (" & NumericUpDown10.Value & ") ambetto/i, il ricavo netto totale è di (" & Format((Ricavi(0) + Ricavi(2) + Ricavi(3) + Ricavi(4) + Ricavi(5)), "€0.00") & ")." & vbCrLf & vbCrLf &
            "Considerando invece, tutte le sorti, ambetto compreso, il ricavo netto totale è di (" & Format((Ricavi(0) + Ricavi(1) + Ricavi(2) + Ricavi(3) + Ricavi(4) + Ricavi(5)), "€0.00") & "). " & vbCrLf & vbCrLf & "Nota: Guadagno=(Ricavo - Spesa)"

            Form4.TextBox1.Text = SUGGERIMENTI_simbolici
            Form4.Show()

        End If

    End Sub
    ''' <summary>
    ''' Returns True only when the file exists, its first line decodes to a non-empty string, and
    ''' that string equals the key ZallaTia computes. A missing file, a mismatch or any exception
    ''' returns False. The file name is relative, so it is looked up in the current working
    ''' directory.
    ''' </summary>
    Public Function CONTROLLA_SERIALE() As Boolean
        Dim Esito As Boolean = False

        ' A decoded key file line must equal the computed key before this value is replaced in
        ' Form3.Label9.
        Dim Check_COD_Serial As String = "Nessuno"

        Try
            ' When the file is missing, nothing below runs: Form3's layout is left as it was and
            ' the result is False.
            If System.IO.File.Exists("ZallaTia.cod") Then

                Using sw As StreamReader = New StreamReader("ZallaTia.cod")

                    Check_COD_Serial = ZallaTia.ZallaTia_STRINGHE_DECRIPTA_1_0(sw.ReadLine(), "ZallaTia")

                End Using

                ' On a match, Form3 shrinks to height 190, hides Panel1 and shows the decoded key;
                ' on a mismatch it grows to 490, shows Panel1 and shows "Nessuno". Callers such as
                ' the About handler use these layout changes even when they ignore the result.
                If ZallaTia.ZallaTia_CODICE_Key_Lotto_Calculator_1_0(ZallaTia.ZallaTia_CODICE_GET_SERIAL_UUID(1, False)) = Check_COD_Serial And Check_COD_Serial <> "" Then

                    Form3.Height = 190
                    Form3.Panel1.Visible = False
                    Form3.Label9.Text = Check_COD_Serial
                    Esito = True

                Else

                    Form3.Height = 490
                    Form3.Panel1.Visible = True
                    Form3.Label9.Text = "Nessuno"
                    Esito = False

                End If

            End If

        Catch ex As Exception

            ' An exception, such as an unreadable file, leaves Esito False and is reported only
            ' when CheckBox2 is checked.
            If CheckBox2.Checked = True Then
                MsgBox(ex.Message)
            End If

        End Try

        Return Esito

    End Function

    ''' <summary>
    ''' Binomial coefficient C(NE, raggruppamento) via factorials, returned as Object because no
    ''' return type is declared; NE of 0 or 1 gives 0. Example: NE=4, raggruppamento 2 gives 24 / (2
    ''' × 2) = 6. raggruppamento must not exceed NE, because NE - raggruppamento is converted to
    ''' UInt64, and NE must stay at 20 or below so that NE! fits.
    ''' </summary>
    Public Function combinazioni_semplici(ByVal NE As Int32, ByVal raggruppamento As Int32)

        If NE > 1 Then
            ' "/" yields a Double, which is converted when callers store the result in an Int32.
            combinazioni_semplici = fattoriale(NE) / (fattoriale(raggruppamento) * fattoriale(NE - raggruppamento))
        Else
            combinazioni_semplici = 0
        End If

    End Function
    ''' <summary>
    ''' Iterative N! in UInt64; 20! is the largest factorial that fits, and 21! does not.
    ''' </summary>
    Public Function fattoriale(ByVal N As UInt64) As UInt64
        Dim Risultato As UInt64
        Dim contatore As UInt64
        Dim limite As UInt64

        'il primo valore che calcolo nel fattoriale e' 1 * il numero di partenza (N)
        Risultato = 1
        'per controllare quante volte devo ripetere il calcolo imposto il numero di partenza uguale al limite
        limite = N
        'il contatore parte da 1 e deve raggiungere il limite
        contatore = 1
        'continuo il ciclo fintanto che il contatore raggiunge il limite
        While contatore <= limite
            'ad ogni ripetizione
            'il risultato si ricalcola con: risultato * contatore
            Risultato = contatore * Risultato
            'incremento il contatore senno il ciclo non finirebbe mai 
            contatore += 1
        End While

        'gestione del valore 0
        If N = 0 Then
            Risultato = 1
        End If

        'ora che ho finito posso ritornare il risultato
        Return Risultato

    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form2.Show()
    End Sub

    Private Sub NumericUpDown8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown8.ValueChanged

        ' Late-bound read of the sender's value; values outside 1 to 5 leave the previous outcome
        ' name in Label9.
        Select Case sender.value

            Case 1

                Label9.Text = "Estratto"

            Case 2

                Label9.Text = "Ambo"

            Case 3

                Label9.Text = "Terno"

            Case 4

                Label9.Text = "Quaterna"

            Case 5
                Label9.Text = "Cinquina"

        End Select

    End Sub
    ''' <summary>
    ''' Sets every stake to 1. Each assignment that changes a value fires that control's
    ''' ValueChanged, so NumericUpDown2 to 6 refresh the spending label as they change.
    ''' </summary>
    Public Sub Punta_1Euro()

        NumericUpDown2.Value = 1
        NumericUpDown3.Value = 1
        NumericUpDown4.Value = 1
        NumericUpDown5.Value = 1
        NumericUpDown6.Value = 1
        NumericUpDown7.Value = 1

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Punta_1Euro()
    End Sub

	Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click

		' After closing the other forms, End stops the process at once, without further form
		' events.
		If MsgBox("Il programma verrà ora terminato.", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
			Form4.Close()
			Form3.Close()
			Form2.Close()
			Me.Close()
			End
		End If
  
	End Sub

    Private Sub ATutteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ATutteToolStripMenuItem.Click

        ' Recalculation always runs, but the summary window appears only when CheckBox1 is
        ' checked.
        Punta_1Euro()
        Testo_Finestra_Testo()

    End Sub
    ''' <summary>
    ''' Sums the six stakes, shows the total in ToolStripStatusLabel2 and returns it as a boxed
    ''' Decimal. NumericUpDown7 has no ValueChanged handler here, so changing the ambetto stake
    ''' alone leaves the label stale until another call.
    ''' </summary>
    Public Function Calcola_Spesa_Live()

        Dim Spese_Stimate = NumericUpDown2.Value + NumericUpDown3.Value + NumericUpDown4.Value + NumericUpDown5.Value + NumericUpDown6.Value + NumericUpDown7.Value
        ToolStripStatusLabel2.Text = Format(Spese_Stimate, "0.00")

        Return Spese_Stimate

    End Function
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        Calcola_Spesa_Live()
    End Sub
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        Calcola_Spesa_Live()
    End Sub
    Private Sub NumericUpDown4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown4.ValueChanged
        Calcola_Spesa_Live()
    End Sub
    Private Sub NumericUpDown5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown5.ValueChanged
        Calcola_Spesa_Live()
    End Sub
    Private Sub NumericUpDown6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown6.ValueChanged
        Calcola_Spesa_Live()
    End Sub
    ''' <summary>
    ''' Spreads one unit of stake across the outcomes according to how many numbers are played, and
    ''' every case's shares sum to 1; for example, 4 numbers give 0.4 + 0.5 + 0.05 + 0.05. A played
    ''' count with no case, such as 0, changes none of the five outcome stakes. Results are
    ''' recalculated at the end.
    ''' </summary>
    Public Sub Metodo_A_Recupero(ByVal Ennupla As Int32)

        Dim Quote_A_Recupero(0 To 5) As Single

        Select Case Ennupla


            Case 1

                Quote_A_Recupero(1) = 1
                NumericUpDown2.Value = Quote_A_Recupero(1)
                Quote_A_Recupero(2) = 0
                NumericUpDown3.Value = Quote_A_Recupero(2)
                Quote_A_Recupero(3) = 0
                NumericUpDown4.Value = Quote_A_Recupero(3)
                Quote_A_Recupero(4) = 0
                NumericUpDown5.Value = Quote_A_Recupero(4)
                Quote_A_Recupero(5) = 0
                NumericUpDown6.Value = Quote_A_Recupero(5)

            Case 2

                Quote_A_Recupero(1) = 0.2
                NumericUpDown2.Value = Quote_A_Recupero(1)
                Quote_A_Recupero(2) = 0.8
                NumericUpDown3.Value = Quote_A_Recupero(2)
                Quote_A_Recupero(3) = 0
                NumericUpDown4.Value = Quote_A_Recupero(3)
                Quote_A_Recupero(4) = 0
                NumericUpDown5.Value = Quote_A_Recupero(4)
                Quote_A_Recupero(5) = 0
                NumericUpDown6.Value = Quote_A_Recupero(5)

            Case 3

                Quote_A_Recupero(1) = 0.3
                NumericUpDown2.Value = Quote_A_Recupero(1)
                Quote_A_Recupero(2) = 0.6
                NumericUpDown3.Value = Quote_A_Recupero(2)
                Quote_A_Recupero(3) = 0.1
                NumericUpDown4.Value = Quote_A_Recupero(3)
                Quote_A_Recupero(4) = 0
                NumericUpDown5.Value = Quote_A_Recupero(4)
                Quote_A_Recupero(5) = 0
                NumericUpDown6.Value = Quote_A_Recupero(5)

            Case 4

                Quote_A_Recupero(1) = 0.4
                NumericUpDown2.Value = Quote_A_Recupero(1)
                Quote_A_Recupero(2) = 0.5
                NumericUpDown3.Value = Quote_A_Recupero(2)
                Quote_A_Recupero(3) = 0.05
                NumericUpDown4.Value = Quote_A_Recupero(3)
                Quote_A_Recupero(4) = 0.05
                NumericUpDown5.Value = Quote_A_Recupero(4)
                Quote_A_Recupero(5) = 0
                NumericUpDown6.Value = Quote_A_Recupero(5)

            Case 5

                Quote_A_Recupero(1) = 0.5
                NumericUpDown2.Value = Quote_A_Recupero(1)
                Quote_A_Recupero(2) = 0.25
                NumericUpDown3.Value = Quote_A_Recupero(2)
                Quote_A_Recupero(3) = 0.15
                NumericUpDown4.Value = Quote_A_Recupero(3)
                Quote_A_Recupero(4) = 0.05
                NumericUpDown5.Value = Quote_A_Recupero(4)
                Quote_A_Recupero(5) = 0.05
                NumericUpDown6.Value = Quote_A_Recupero(5)

            Case 10

                Quote_A_Recupero(1) = 1
                NumericUpDown2.Value = Quote_A_Recupero(1)
                Quote_A_Recupero(2) = 0
                NumericUpDown3.Value = Quote_A_Recupero(2)
                Quote_A_Recupero(3) = 0
                NumericUpDown4.Value = Quote_A_Recupero(3)
                Quote_A_Recupero(4) = 0
                NumericUpDown5.Value = Quote_A_Recupero(4)
                Quote_A_Recupero(5) = 0
                NumericUpDown6.Value = Quote_A_Recupero(5)

            Case 9

                Quote_A_Recupero(1) = 0.9
                NumericUpDown2.Value = Quote_A_Recupero(1)
                Quote_A_Recupero(2) = 0.1
                NumericUpDown3.Value = Quote_A_Recupero(2)
                Quote_A_Recupero(3) = 0
                NumericUpDown4.Value = Quote_A_Recupero(3)
                Quote_A_Recupero(4) = 0
                NumericUpDown5.Value = Quote_A_Recupero(4)
                Quote_A_Recupero(5) = 0
                NumericUpDown6.Value = Quote_A_Recupero(5)

            Case 8

                Quote_A_Recupero(1) = 0.8
                NumericUpDown2.Value = Quote_A_Recupero(1)
                Quote_A_Recupero(2) = 0.15
                NumericUpDown3.Value = Quote_A_Recupero(2)
                Quote_A_Recupero(3) = 0.05
                NumericUpDown4.Value = Quote_A_Recupero(3)
                Quote_A_Recupero(4) = 0
                NumericUpDown5.Value = Quote_A_Recupero(4)
                Quote_A_Recupero(5) = 0
                NumericUpDown6.Value = Quote_A_Recupero(5)

            Case 7

                Quote_A_Recupero(1) = 0.7
                NumericUpDown2.Value = Quote_A_Recupero(1)
                Quote_A_Recupero(2) = 0.2
                NumericUpDown3.Value = Quote_A_Recupero(2)
                Quote_A_Recupero(3) = 0.1
                NumericUpDown4.Value = Quote_A_Recupero(3)
                Quote_A_Recupero(4) = 0
                NumericUpDown5.Value = Quote_A_Recupero(4)
                Quote_A_Recupero(5) = 0
                NumericUpDown6.Value = Quote_A_Recupero(5)

            Case 6

                Quote_A_Recupero(1) = 0.6
                NumericUpDown2.Value = Quote_A_Recupero(1)
                Quote_A_Recupero(2) = 0.25
                NumericUpDown3.Value = Quote_A_Recupero(2)
                Quote_A_Recupero(3) = 0.1
                NumericUpDown4.Value = Quote_A_Recupero(3)
                Quote_A_Recupero(4) = 0.05
                NumericUpDown5.Value = Quote_A_Recupero(4)
                Quote_A_Recupero(5) = 0
                NumericUpDown6.Value = Quote_A_Recupero(5)

        End Select

        ' With ambetto draws set, the ambetto stake copies the estratto share, the swap the
        ' summary text proposes.
        If NumericUpDown10.Value > 0 Then
            NumericUpDown7.Value = Quote_A_Recupero(1)
        End If

        Testo_Finestra_Testo()


    End Sub
    Private Sub ARecuperotot1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ARecuperotot1ToolStripMenuItem.Click

        ' The played count picks the case, so values from 1 to 10 each have a split.
        Metodo_A_Recupero(NumericUpDown1.Value)


        If CONTROLLA_SERIALE() = False Then
            Me.TopMost = False
            Form3.Show()
        End If

    End Sub
    ''' <summary>
    ''' Reads real numbers from an input box and validates them, jumping back to TORNA_INIZIO
    ''' whenever the user chooses to retry. On success it stores the play, matches NumericUpDown1 to
    ''' its size, passes it to Form2 and shows the ambetto payout for the real pairs. On giving up
    ''' it clears the play and shows the theoretical pair count. The key file check runs only when
    ''' the handler reaches its end, not on the Exit Sub paths.
    ''' </summary>
    Private Sub InputBoxPrevisioniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBoxPrevisioniToolStripMenuItem.Click

TORNA_INIZIO:

        Me.TopMost = False

        ' InputBox returns "" on Cancel as well as on empty input, so both take the retry branch
        ' below.
        Ennupla_Reale_Gioco = InputBox("Copia e incolla qui le previsioni di Meldalin Blog o nel formato" & vbCrLf & "XX.XX.XX.XX ecc...")

        If Ennupla_Reale_Gioco <> "" Then

            Dim Giocata_Originale As String() = Ennupla_Reale_Gioco.Split(".")
            Dim Numeri_Corretti As Int32 = 0

            For Each Numeri_Estrazione In Giocata_Originale
                ' OrElse skips CSng for non-numeric parts, so an empty part from "10..20" fails
                ' IsNumeric and brings up the prompt instead of throwing.
                If Not IsNumeric(Numeri_Estrazione) OrElse (CSng(Numeri_Estrazione) < 1 Or CSng(Numeri_Estrazione) > 90) Then
                    If MsgBox("I numeri immessi devono essere compresi tra 1 e 90." & vbCrLf & "Vuoi reinserire i numeri correttamente?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        GoTo TORNA_INIZIO
                    Else
                        Ennupla_Reale_Gioco = ""
                        Dim Combinazioni_Teoriche_Ipotizzate As Int32 = 4 * combinazioni_semplici(NumericUpDown1.Value, 2)
                        Label27.Text = "Per il calcolo degli ambetti, inserisci i numeri reali in gioco. Combinazioni teoriche: " & Combinazioni_Teoriche_Ipotizzate
                        Exit Sub
                    End If
                End If
            Next

            ' Counts equal pairs, including each number with itself, so without duplicates the
            ' total equals the count; "5.5.7" gives 4 + 1 = 5 > 3 and is rejected. Values compare
            ' numerically, so "5" and "05" count as duplicates.
            For Each Numero In Giocata_Originale
                For Each Numero2 In Giocata_Originale
                    If CSng(Numero) = CSng(Numero2) Then
                        Numeri_Corretti = Numeri_Corretti + 1
                    End If
                Next
            Next

            ' The size limit comes from NumericUpDown1.Maximum, so the count can be assigned to
            ' NumericUpDown1 below.
            If Numeri_Corretti > Giocata_Originale.Length Or Giocata_Originale.Length > NumericUpDown1.Maximum Then

                If MsgBox(If(Numeri_Corretti > Giocata_Originale.Length, "I numeri contengono un duplicato.", "Si possono giocare al massimo 10 numeri.") & vbCrLf & "Vuoi reinserire i numeri correttamente?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    GoTo TORNA_INIZIO
                Else
                    Ennupla_Reale_Gioco = ""
                    Dim Combinazioni_Teoriche_Ipotizzate As Int32 = 4 * combinazioni_semplici(NumericUpDown1.Value, 2)
                    Label27.Text = "Per il calcolo degli ambetti, inserisci i numeri reali in gioco. Combinazioni teoriche: " & Combinazioni_Teoriche_Ipotizzate
                    Exit Sub
                End If

            End If

            Me.TopMost = True
            Form2.Stringa_Numeri_Selezionati_OK = Ennupla_Reale_Gioco
            Dim AMBETTI As String = Genera_AMBETTI(Ennupla_Reale_Gioco)
            Dim Array_AMBETTI As String() = AMBETTI.Split({"|"c}, StringSplitOptions.RemoveEmptyEntries)
            ' Setting Value programmatically raises ValueChanged, not Click, so
            ' NumericUpDown1_Click does not clear the play just stored.
            NumericUpDown1.Value = Giocata_Originale.Length
            Dim Combinazioni_Reali As Int32 = Array_AMBETTI.Length
            Label27.Text = "Numeri in gioco: " & Ennupla_Reale_Gioco & " - combinazioni reali: " & Combinazioni_Reali
            ' Only the result labels are cleared. Label22 then shows the ambetto payout with
            ' Correttivo_Tasse from the last quote lookup, or 0.94 if none has run yet.
            Reset_Ricavi()
            Label22.Text = Format(If(Combinazioni_Reali = 0, 0, NumericUpDown7.Value * Correttivo_Tasse * ((CSng(NumericUpDown10.Value) * 260) / Combinazioni_Reali)), "0.00")
            Form2.reset()


        Else

            ' The retry answer is read first, but the play is cleared and the theoretical count
            ' shown in both cases before looping back.
            Dim risultato_MsgBox As MsgBoxResult = MsgBox("Non hai selezionato/generato nessun numero. Vuoi riprovare?", MsgBoxStyle.YesNo)
            Ennupla_Reale_Gioco = ""
            Dim Combinazioni_Teoriche_Ipotizzate As Int32 = 4 * combinazioni_semplici(NumericUpDown1.Value, 2)
            Label27.Text = "Per il calcolo degli ambetti, inserisci i numeri reali in gioco. Combinazioni teoriche: " & Combinazioni_Teoriche_Ipotizzate
            If risultato_MsgBox = MsgBoxResult.Yes Then
                GoTo TORNA_INIZIO
            End If

        End If


        If CONTROLLA_SERIALE() = False Then
            Me.TopMost = False
            Form3.Show()
        End If

    End Sub
    Private Sub Tabellone90NumeriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabellone90NumeriToolStripMenuItem.Click
        Me.TopMost = False
        ' Disables this form while Form2 stays on top; this handler does not re-enable it.
        Me.Enabled = False
        Form2.TopMost = True
        Form2.Show()
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' Late-bound read of the check state; unchecking only hides Form4 and keeps its text.
        If sender.checked Then

            Testo_Finestra_Testo()
            Form4.Show()

        Else

            Form4.Hide()

        End If

    End Sub
    Private Sub LicenzaEDisclaimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenzaEDisclaimerToolStripMenuItem.Click

        ' Dock Fill makes Panel1 cover the whole client area; Button6 reverses both steps.
        Panel1.Dock = DockStyle.Fill
        Panel1.Visible = True

    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Panel1.Visible = False
        Panel1.Dock = DockStyle.None

    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
		If MsgBox("Il programma verrà ora terminato.", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
			Form4.Close()
			Form3.Close()
			Form2.Close()
			Me.Close()
			End
		End If
    End Sub
    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click

        ' Called for its side effect of sizing Form3 and filling Label9; the result is ignored.
        CONTROLLA_SERIALE()
        Form3.Show()
        Me.TopMost = False
        Form3.TopMost = True

    End Sub
    Private Sub SitoWebUfficialeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SitoWebUfficialeToolStripMenuItem.Click

        If MsgBox("Verrà mostrata la pagina ufficiale di Lotto Calculator 1.0 nel tuo browser.", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            ' Both windows are minimized before the default browser opens the page; errors from
            ' Process.Start are shown only when CheckBox2 is checked, and Cancel restores both
            ' windows.
            Form3.WindowState = FormWindowState.Minimized
            Me.WindowState = FormWindowState.Minimized
            Try
                System.Diagnostics.Process.Start("http://meldalin.example/lotto-calculator-official-page/")
            Catch ex As Exception
                If CheckBox2.Checked = True Then
                    MsgBox(ex.Message)
                End If
            End Try
        Else
            Form3.WindowState = FormWindowState.Normal
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub
    ''' <summary>
    ''' Clears only the six result labels; the stakes and status totals keep their values.
    ''' </summary>
    Public Sub Reset_Ricavi()
        Label17.Text = "0,00"
        Label18.Text = "0,00"
        Label19.Text = "0,00"
        Label20.Text = "0,00"
        Label21.Text = "0,00"
        Label22.Text = "0,00"
    End Sub
    ''' <summary>
    ''' Zeroing the stakes fires ValueChanged on NumericUpDown2 to 6, which refreshes the spending
    ''' label.
    ''' </summary>
    Public Sub Reset_Quote()
        NumericUpDown2.Value = 0
        NumericUpDown3.Value = 0
        NumericUpDown4.Value = 0
        NumericUpDown5.Value = 0
        NumericUpDown6.Value = 0
        NumericUpDown7.Value = 0

    End Sub
    Public Sub Reset_RicavieQuote()
        Reset_Quote()
        Reset_Ricavi()
    End Sub
    Private Sub TuttoA000ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TuttoA000ToolStripMenuItem.Click
        Reset_RicavieQuote()
    End Sub
    Private Sub NumericUpDown9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown9.ValueChanged
        ' A tax of 0 gives Correttivo_Tasse 1 at the next quote lookup, so the results are gross.
        If sender.value = 0 AndAlso CheckBox2.Checked = True Then
            MsgBox("Se la tassazione è 0,00 il ricavo è quello lordo.")
        End If


    End Sub
  ''' <summary>
  ''' Any click on the played-count control discards the real numbers, so the ambetto falls back to
  ''' the theoretical count for the current value; for example, 5 numbers give 4 × 10 = 40.
  ''' </summary>
  Private Sub NumericUpDown1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.Click
        Form2.reset()
        Ennupla_Reale_Gioco = ""
        Reset_Ricavi()
        'INDICAZIONI COMBINAZIONI DI COPPIE =============================================================================================================================
        Dim Combinazioni_Teoriche_Ipotizzate As Int32 = 4 * combinazioni_semplici(NumericUpDown1.Value, 2)
        Label27.Text = "Inserisci i numeri reali per le combinazioni reali. Coppie ipotizzate: " & Combinazioni_Teoriche_Ipotizzate
    End Sub
End Class
