Imports System.Linq
''' <summary>
''' The 90-number board, opened from the main window's menu as a user opens it.
''' </summary>
Public Class Form2Tests

    ''' <summary>
    ''' The board is opened through the menu so that Form1 is disabled just as it is when a user
    ''' opens it.
    ''' </summary>
    Private Function Apri_Tabellone() As Form2
        Nuovo_Form1().Tabellone90NumeriToolStripMenuItem.PerformClick()
        Return My.Forms.Form2
    End Function

    ''' <summary>
    ''' Ticked boxes are counted directly rather than read from the status label, so the count does
    ''' not depend on how the label is formatted.
    ''' </summary>
    Private Function Selezionati(ByVal Tabellone As Form2) As Integer
        Return Tabellone.Panel1.Controls.OfType(Of CheckBox)().Count(Function(c) c.Checked)
    End Function

    <Fact>
    Public Sub Scegliere_i_numeri_li_mostra_nella_barra_in_ordine()
        Dim T As Form2 = Apri_Tabellone()
        Assert.False(My.Forms.Form1.Enabled)
        ' The boxes are ticked in reverse order. Numeri_Selezionati scans 1 to 90, so the label
        ' still reads in ascending order.
        T.CheckBox45.Checked = True
        T.CheckBox7.Checked = True
        Assert.Equal("07.45", T.ToolStripStatusLabel2.Text)
        T.CheckBox45.Checked = False
        T.CheckBox7.Checked = False
        Assert.Equal("...", T.ToolStripStatusLabel2.Text)
    End Sub

    <Fact>
    Public Sub L_undicesimo_numero_e_rifiutato()
        Dim T As Form2 = Apri_Tabellone()
        ' The rejection of the eleventh number depends on CheckBox91 being ticked on a freshly
        ' opened board.
        For Numero As Integer = 1 To 11
            CType(T.Panel1.Controls("CheckBox" & Numero), CheckBox).Checked = True
        Next
        Assert.False(T.CheckBox11.Checked)
        Assert.Equal("01.02.03.04.05.06.07.08.09.10", T.ToolStripStatusLabel2.Text)
    End Sub

    <Fact>
    Public Sub Genera_Numeri_Random_sceglie_quanti_numeri_diversi_si_chiede()
        Dim T As Form2 = Apri_Tabellone()
        ' Boxes 81 to 90 are ticked first to show that Button3 resets the board before drawing.
        ' Repeated random draws only re-tick a box, so the loop ends at exactly 3.
        For Numero As Integer = 81 To 90
            CType(T.Panel1.Controls("CheckBox" & Numero), CheckBox).Checked = True
        Next
        T.NumericUpDown1.Value = 3
        T.Button3.PerformClick()
        Assert.Equal(3, Selezionati(T))
        Assert.Equal(3, T.ToolStripStatusLabel2.Text.Split("."c).Length)
    End Sub

    <Fact>
    Public Sub Reset_svuota_il_tabellone()
        Dim T As Form2 = Apri_Tabellone()
        T.CheckBox1.Checked = True
        T.CheckBox90.Checked = True
        T.Button2.PerformClick()
        Assert.Equal(0, Selezionati(T))
        Assert.Equal("...", T.ToolStripStatusLabel2.Text)
    End Sub

    <Fact>
    Public Sub OK_passa_i_numeri_a_Form1_e_lo_riabilita()
        Dim T As Form2 = Apri_Tabellone()
        Dim Prima As String = My.Forms.Form1.Label27.Text
        ' OK with nothing chosen still re-enables Form1 and hides the board, but Label27 keeps its
        ' text.
        T.Button1.PerformClick()
        Assert.True(My.Forms.Form1.Enabled)
        Assert.False(T.Visible)
        Assert.Equal(Prima, My.Forms.Form1.Label27.Text)

        ' Button1 only hides the board, so the menu reopens the same instance and T still refers
        ' to it.
        My.Forms.Form1.Tabellone90NumeriToolStripMenuItem.PerformClick()
        T.CheckBox20.Checked = True
        T.CheckBox10.Checked = True
        T.Button1.PerformClick()
        Assert.True(My.Forms.Form1.Enabled)
        Assert.Equal("10.20", T.Stringa_Numeri_Selezionati_OK)
        Assert.Equal("10.20", My.Forms.Form1.Ennupla_Reale_Gioco)
        Assert.Equal(2D, My.Forms.Form1.NumericUpDown1.Value)
        ' Two numbers give 4 real couples, each partner's two neighbours, none of them in play.
        Assert.Equal("Numeri in gioco: 10.20 - combinazioni reali: 4", My.Forms.Form1.Label27.Text)
    End Sub

    <Fact>
    Public Sub I_numeri_del_tabellone_danno_il_ricavo_dell_ambetto()
        Dim T As Form2 = Apri_Tabellone()
        T.CheckBox10.Checked = True
        T.CheckBox20.Checked = True
        T.Button1.PerformClick()
        Dim F As Form1 = My.Forms.Form1
        F.NumericUpDown10.Value = 1
        F.NumericUpDown7.Value = 1
        F.Button1.PerformClick()
        ' Four real couples from the board give the same 61.10 as 4 theoretical couples for 2
        ' numbers.
        Assert.Equal("61.10", F.Label22.Text)
        Assert.Equal("10.19|10.21|20.09|20.11", F.Label26.Text)
    End Sub

End Class
