''' <summary>
''' The 90-number board. Its toggles CheckBox1 to CheckBox90 lie on Panel1, and the chosen numbers
''' are shown in the status bar in the same "XX.XX.XX" form that Form1 reads. OK hands them to the
''' main window, which Form1 disabled while the board is open.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Holds the numbers chosen on the board, or the ones typed in Form1's InputBox, as "XX.XX.XX".
    ''' </summary>
    Public Stringa_Numeri_Selezionati_OK As String = ""

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each Numero As CheckBox In Panel1.Controls
            AddHandler Numero.CheckedChanged, AddressOf Numero_CheckedChanged
        Next
    End Sub

    ''' <summary>
    ''' Returns the ticked numbers in board order, two digits each.
    ''' </summary>
    Private Function Numeri_Selezionati() As ArrayList
        Dim Numeri As New ArrayList
        For Numero As Int32 = 1 To 90
            If CType(Panel1.Controls("CheckBox" & Numero), CheckBox).Checked Then
                Numeri.Add(Format(Numero, "00"))
            End If
        Next
        Return Numeri
    End Function

    ''' <summary>
    ''' Refreshes the status bar. While CheckBox91 is ticked, an eleventh number is turned back off,
    ''' since the main window plays 1 to 10 numbers; turning it off calls this again.
    ''' </summary>
    Private Sub Numero_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Numeri As ArrayList = Numeri_Selezionati()
        If sender.Checked AndAlso CheckBox91.Checked AndAlso Numeri.Count > 10 Then
            sender.Checked = False
        ElseIf Numeri.Count = 0 Then
            ToolStripStatusLabel2.Text = "..."
        Else
            ToolStripStatusLabel2.Text = String.Join(".", Numeri.ToArray())
        End If
    End Sub

    ''' <summary>
    ''' Turns every number toggle off and puts the status label back to "...".
    ''' </summary>
    Public Sub reset()
        For Each Numero As CheckBox In Panel1.Controls
            Numero.Checked = False
        Next
        ToolStripStatusLabel2.Text = "..."
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        reset()
        Dim Casuale As New Random
        Do While Numeri_Selezionati().Count < NumericUpDown1.Value
            CType(Panel1.Controls("CheckBox" & Casuale.Next(1, 91)), CheckBox).Checked = True
        Loop
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        reset()
    End Sub

    ''' <summary>
    ''' Hands the chosen numbers to Form1 as its InputBox does on good input, then gives the main
    ''' window back. With nothing chosen, nothing is handed over.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Numeri As ArrayList = Numeri_Selezionati()
        If Numeri.Count > 0 Then
            Stringa_Numeri_Selezionati_OK = String.Join(".", Numeri.ToArray())
            Form1.Ennupla_Reale_Gioco = Stringa_Numeri_Selezionati_OK
            Form1.NumericUpDown1.Value = Numeri.Count
            Form1.Label27.Text = "Numeri in gioco: " & Stringa_Numeri_Selezionati_OK & " - combinazioni reali: " & Form1.Genera_AMBETTI(Stringa_Numeri_Selezionati_OK).Split({"|"c}, StringSplitOptions.RemoveEmptyEntries).Length
        End If
        Form1.Enabled = True
        Me.Hide()
    End Sub

End Class
