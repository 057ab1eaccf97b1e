''' <summary>
''' The 90-number board. Its toggles CheckBox1 to CheckBox90 lie on Panel1, and the chosen numbers
''' are shown in the status bar in the same "XX.XX.XX" form that Form1 reads.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Holds the numbers chosen on the board, or the ones typed in Form1's InputBox, as "XX.XX.XX".
    ''' </summary>
    Public Stringa_Numeri_Selezionati_OK As String = ""

    ''' <summary>
    ''' Turns every number toggle off and puts the status label back to "...".
    ''' </summary>
    Public Sub reset()
        For Each Numero As CheckBox In Panel1.Controls
            Numero.Checked = False
        Next
        ToolStripStatusLabel2.Text = "..."
    End Sub

End Class
