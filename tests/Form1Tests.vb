Imports System.IO
Imports System.Linq
Imports System.Reflection
''' <summary>
''' The jobs of the main window, each through Form1 as the program creates it.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Nuovo_Form1 is called first only to reset the default instances and then closed, so that
    ''' My.Application.Run starts the program from its startup form with a clean state.
    ''' </summary>
    <Fact>
    Public Sub Il_programma_parte_con_la_versione_nel_titolo()
        Nuovo_Form1().Close()
        Dim Titolo As String = ""
        ' My.Application.Run blocks until the main window closes, so the title is read from a
        ' timer started beforehand; closing Form1 in the tick ends Run and lets the assertion
        ' execute.
        Dim Orologio As New Timer With {.Interval = 100}
        AddHandler Orologio.Tick, Sub()
                                      Orologio.Stop()
                                      Titolo = My.Forms.Form1.Text
                                      My.Forms.Form1.Close()
                                  End Sub
        Orologio.Start()
        My.Application.Run(New String() {})
        Assert.Equal("Lotto Calculator v.1.0.0", Titolo)
    End Sub

    <Fact>
    Public Sub Calcola_mostra_i_ricavi_netti_e_i_totali_poi_la_licenza_rifiutata_apre_Form3()
        Dim F As Form1 = Nuovo_Form1()
        F.NumericUpDown1.Value = 3
        F.NumericUpDown8.Value = 3
        F.Punta_1Euro()
        F.Button1.PerformClick()
        Assert.Equal("10.55", F.Label17.Text)
        Assert.Equal("234.99", F.Label18.Text)
        Assert.Equal("4230.00", F.Label19.Text)
        ' The zeroed results are expected with a comma, while the computed ones use a point under
        ' the invariant culture set by Nuovo_Form1.
        Assert.Equal("0,00", F.Label20.Text)
        Assert.Equal("0,00", F.Label21.Text)
        Assert.Equal("0,00", F.Label22.Text)
        Assert.Equal("6.00", F.ToolStripStatusLabel2.Text)
        ' The expected total is the sum of the three returns, 10.55 + 234.99 + 4230.00 = 4475.54.
        ' The next line is that total minus the 6.00 spend shown in ToolStripStatusLabel2.
        Assert.Equal("4475.54", F.ToolStripStatusLabel4.Text)
        Assert.Equal("4469.54", F.ToolStripStatusLabel6.Text)
        Assert.True(My.Forms.Form3.Visible)
    End Sub

    <Fact>
    Public Sub Calcola_divide_l_ambetto_per_le_coppie_teoriche_o_per_quelle_reali()
        Dim F As Form1 = Nuovo_Form1()
        F.NumericUpDown1.Value = 2
        F.NumericUpDown10.Value = 1
        F.NumericUpDown7.Value = 1
        F.Button1.PerformClick()
        ' With 2 numbers there are 4 theoretical couples, two neighbours for each number's
        ' partner. The same ambetto gives 122.20 over 2 real couples, which is twice 61.10.
        Assert.Equal("61.10", F.Label22.Text)
        Assert.EndsWith("Combinazioni teoriche: 4", F.Label27.Text)

        F.Ennupla_Reale_Gioco = "10.11"
        F.Button1.PerformClick()
        Assert.Equal("10.12|11.09", F.Label26.Text)
        Assert.Equal("Numeri in gioco: 10.11 - combinazioni reali: 2", F.Label27.Text)
        Assert.Equal("122.20", F.Label22.Text)

        ' A single number has no partner, so there are no real couples and the ambetto result
        ' drops to 0.00.
        F.Ennupla_Reale_Gioco = "10"
        F.Button1.PerformClick()
        Assert.Equal("Numeri in gioco: 10 - combinazioni reali: 0", F.Label27.Text)
        Assert.Equal("0.00", F.Label22.Text)
    End Sub

    <Fact>
    Public Sub Calcola_azzera_le_quote_se_la_sortita_supera_i_numeri_o_la_spesa_e_sotto_1()
        Dim F As Form1 = Nuovo_Form1()
        F.NumericUpDown8.Value = 2
        F.Punta_1Euro()
        F.Button1.PerformClick()
        ' A sortita of 2 is more than the numbers in play on a fresh window, so every stake is
        ' zeroed and the licence window stays hidden.
        Assert.Equal(0D, F.NumericUpDown2.Value + F.NumericUpDown3.Value + F.NumericUpDown7.Value)
        Assert.False(My.Forms.Form3.Visible)

        F.NumericUpDown8.Value = 1
        ' A 0.5 stake puts the spend under 1 with a sortita of 1, so the stake is zeroed back.
        F.NumericUpDown2.Value = 0.5D
        F.Button1.PerformClick()
        Assert.Equal(0D, F.NumericUpDown2.Value)
        Assert.True(My.Forms.Form3.Visible)
    End Sub

    <Fact>
    Public Sub Sortita_quote_e_tassazione_aggiornano_nome_spesa_e_avviso()
        Dim F As Form1 = Nuovo_Form1()
        F.NumericUpDown1.Value = 5
        F.NumericUpDown8.Value = 4
        Assert.Equal("Quaterna", F.Label9.Text)
        F.NumericUpDown3.Value = 1.5D
        Assert.Equal("1.50", F.ToolStripStatusLabel2.Text)

        F.CheckBox2.Checked = True
        ' The answer must be queued before the change that raises the message, because MsgBox is
        ' modal and blocks until the timer in Rispondi closes it.
        Rispondi(DialogResult.OK)
        F.NumericUpDown9.Value = 0
        ' Exactly one dialog shows that changing the tax raises a single notice while CheckBox2 is
        ' on.
        Assert.Equal(1, Domande)
    End Sub

    <Fact>
    Public Sub Il_menu_Quote_azzera_punta_1_euro_o_divide_1_euro_a_recupero()
        Dim F As Form1 = Nuovo_Form1()
        F.NumericUpDown1.Value = 4
        F.NumericUpDown10.Value = 1
        F.ARecuperotot1ToolStripMenuItem.PerformClick()
        Assert.Equal({0.4D, 0.5D, 0.05D, 0.05D, 0D, 0.4D}, {F.NumericUpDown2.Value, F.NumericUpDown3.Value, F.NumericUpDown4.Value, F.NumericUpDown5.Value, F.NumericUpDown6.Value, F.NumericUpDown7.Value})
        Assert.Equal("1.05", F.Label17.Text)
        Assert.True(My.Forms.Form3.Visible)

        F.ATutteToolStripMenuItem.PerformClick()
        Assert.Equal(1D, F.NumericUpDown6.Value)
        Assert.Equal("2.63", F.Label17.Text)

        F.TuttoA000ToolStripMenuItem.PerformClick()
        Assert.Equal(0D, F.NumericUpDown2.Value)
        Assert.Equal("0,00", F.Label17.Text)
    End Sub

    <Fact>
    Public Sub A_recupero_divide_sempre_1_euro_per_ogni_numero_di_giocate()
        Dim F As Form1 = Nuovo_Form1()
        ' For every count from 1 to 10, the recovery split keeps the spend at 1.00.
        For Numeri As Integer = 1 To 10
            F.NumericUpDown1.Value = Numeri
            F.ARecuperotot1ToolStripMenuItem.PerformClick()
            Assert.Equal("1.00", F.ToolStripStatusLabel2.Text)
        Next
    End Sub

    <Fact>
    Public Sub InputBox_Previsioni_imposta_numeri_e_coppie_reali()
        Dim F As Form1 = Nuovo_Form1()
        Rispondi("10.20.45")
        F.InputBoxPrevisioniToolStripMenuItem.PerformClick()
        Assert.Equal(3D, F.NumericUpDown1.Value)
        ' The expected 12 is 3 numbers × 2 partners × 2 neighbours each.
        Assert.Equal("Numeri in gioco: 10.20.45 - combinazioni reali: 12", F.Label27.Text)
        Assert.Equal("10.20.45", My.Forms.Form2.Stringa_Numeri_Selezionati_OK)
        Assert.True(My.Forms.Form3.Visible)
    End Sub

    <Fact>
    Public Sub InputBox_Previsioni_richiede_su_numero_fuori_campo_duplicato_oltre_10_o_vuoto()
        Dim F As Form1 = Nuovo_Form1()
        ' There are four InputBox answers, each followed by a MsgBox answer, which makes 8
        ' dialogs. Yes asks again after an out-of-range value (95), a duplicate (5 and 05) and
        ' eleven numbers. No after the empty entry gives up and leaves Ennupla_Reale_Gioco empty.
        Rispondi("10.95", DialogResult.Yes, "5.05.7", DialogResult.Yes, "1.2.3.4.5.6.7.8.9.10.11", DialogResult.Yes, "", DialogResult.No)
        F.InputBoxPrevisioniToolStripMenuItem.PerformClick()
        Assert.Equal(8, Domande)
        Assert.Equal("", F.Ennupla_Reale_Gioco)
        Assert.StartsWith("Per il calcolo degli ambetti", F.Label27.Text)
    End Sub

    <Fact>
    Public Sub Finestra_Risultati_mostra_il_riepilogo_e_si_nasconde()
        Dim F As Form1 = Nuovo_Form1()
        F.CheckBox1.Checked = True
        Assert.True(My.Forms.Form4.Visible)
        F.ATutteToolStripMenuItem.PerformClick()
        Assert.Contains("Estratto: €1.00 con un ricavo netto di €10.56", My.Forms.Form4.TextBox1.Text)
        F.CheckBox1.Checked = False
        Assert.False(My.Forms.Form4.Visible)
    End Sub

    <Fact>
    Public Sub Licenza_e_Disclaimer_si_chiude_con_Accetto_e_Rifiuto_o_Esci_chiedono_prima()
        Dim F As Form1 = Nuovo_Form1()
        F.LicenzaEDisclaimerToolStripMenuItem.PerformClick()
        Assert.True(F.Panel1.Visible)
        Assert.Equal(DockStyle.Fill, F.Panel1.Dock)
        Assert.Contains("Accetto", F.TextBox11.Text)

        ' Rifiuto and Esci each ask once, and Cancel keeps the window open, so two answers are
        ' used and Form1 stays visible.
        Rispondi(DialogResult.Cancel, DialogResult.Cancel)
        F.Button7.PerformClick()
        F.EsciToolStripMenuItem.PerformClick()
        Assert.Equal(2, Domande)
        Assert.True(F.Visible)

        F.Button6.PerformClick()
        Assert.False(F.Panel1.Visible)
    End Sub

    <Fact>
    Public Sub About_mostra_Form3_e_con_un_codice_rifiutato_il_pannello_non_registrato()
        Dim F As Form1 = Nuovo_Form1()
        F.AboutToolStripMenuItem1.PerformClick()
        Assert.True(My.Forms.Form3.Visible)
        Assert.True(My.Forms.Form3.TopMost)
        Assert.False(F.TopMost)

        ' The height and Label9 are preset so that the changes made for a refused code can be
        ' seen.
        My.Forms.Form3.Height = 190
        My.Forms.Form3.Label9.Text = ""
        File.WriteAllText("ZallaTia.cod", "codice non valido")
        Try
            F.AboutToolStripMenuItem1.PerformClick()
        Finally
            ' The code file is deleted in Finally so that later tests never find it in the working
            ' directory, even if the click throws.
            File.Delete("ZallaTia.cod")
        End Try
        Assert.Equal(490, My.Forms.Form3.Height)
        Assert.True(My.Forms.Form3.Panel1.Visible)
        Assert.Equal("Nessuno", My.Forms.Form3.Label9.Text)
    End Sub

    <Fact>
    Public Sub Un_clic_su_Numeri_giocati_azzera_numeri_e_ricavi()
        Dim F As Form1 = Nuovo_Form1()
        F.NumericUpDown1.Value = 4
        F.Ennupla_Reale_Gioco = "10.20"
        F.ATutteToolStripMenuItem.PerformClick()
        My.Forms.Form2.CheckBox5.Checked = True
        Dim Testo As Control = F.NumericUpDown1.Controls.OfType(Of TextBox)().First()
        ' OnClick is protected and the inner TextBox of a NumericUpDown has no PerformClick, so
        ' reflection raises the click as a user's click would.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Testo, {EventArgs.Empty})
        Assert.Equal("", F.Ennupla_Reale_Gioco)
        Assert.Equal("0,00", F.Label17.Text)
        Assert.False(My.Forms.Form2.CheckBox5.Checked)
        ' Four numbers give 24 assumed couples, that is 4 × 3 × 2.
        Assert.EndsWith("Coppie ipotizzate: 24", F.Label27.Text)
    End Sub

    <Fact>
    Public Sub Genera_AMBETTI_gira_da_1_a_90_e_salta_i_vicini_gia_giocati()
        Dim F As Form1 = Nuovo_Form1()
        ' Each number is paired with a neighbour of another played number, and 1 and 90 wrap
        ' around. For 1.90 this gives 01 with 89 and 90 with 02. Neighbours already in play are
        ' skipped, so 10.11.12 gives four pairs and a single number gives none.
        Assert.Equal("01.89|90.02", F.Genera_AMBETTI("1.90"))
        Assert.Equal("10.13|11.09|11.13|12.09", F.Genera_AMBETTI("10.11.12"))
        Assert.Equal("", F.Genera_AMBETTI("7"))
    End Sub

    <Fact>
    Public Sub Cinquina_usa_i_moltiplicatori_della_sortita_e_senza_tassa_il_lordo()
        Dim F As Form1 = Nuovo_Form1()
        F.NumericUpDown1.Value = 5
        F.NumericUpDown8.Value = 5
        F.NumericUpDown9.Value = 0
        F.Punta_1Euro()
        F.Button1.PerformClick()
        ' With the tax set to 0, the expected values are the gross returns for each sortita
        ' multiplier.
        Assert.Equal({"11.20", "250.00", "4500.00", "120000.00", "6000000.00"}, {F.Label17.Text, F.Label18.Text, F.Label19.Text, F.Label20.Text, F.Label21.Text})
    End Sub

End Class
