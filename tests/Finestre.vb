Imports System.Linq
''' <summary>
''' Helpers of the tests: new default instances of the program's windows, as My.Forms gives them,
''' and answers to the modal InputBox and MsgBox dialogs, given from a timer while a dialog waits.
''' </summary>
Public Module Finestre

    Private ReadOnly Risposte As New Queue(Of Object)
    Private Ultimo_Dialogo As Form
    ''' <summary>How many dialogs were answered since the last Nuovo_Form1.</summary>
    Public Domande As Integer

    ''' <summary>
    ''' Disposes the four default instances, then shows a new Form1 with "Mostra messaggi" off.
    ''' </summary>
    Public Function Nuovo_Form1() As Form1
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        My.Forms.Form4 = Nothing
        My.Forms.Form3 = Nothing
        My.Forms.Form2 = Nothing
        My.Forms.Form1 = Nothing
        Domande = 0
        Risposte.Clear()
        My.Forms.Form1.Show()
        My.Forms.Form1.CheckBox2.Checked = False
        Return My.Forms.Form1
    End Function

    ''' <summary>
    ''' Queues answers for the next dialogs: a String is typed into the InputBox and confirmed,
    ''' a DialogResult closes a MsgBox.
    ''' </summary>
    Public Sub Rispondi(ParamArray Valori() As Object)
        For Each Valore In Valori
            Risposte.Enqueue(Valore)
        Next
        Dim Orologio As New Timer With {.Interval = 50}
        AddHandler Orologio.Tick, AddressOf Rispondi_Al_Dialogo
        Orologio.Start()
    End Sub

    Private Sub Rispondi_Al_Dialogo(ByVal sender As Object, ByVal e As EventArgs)
        If Risposte.Count = 0 Then
            sender.Stop()
            Exit Sub
        End If
        Dim Dialogo As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f IsNot Ultimo_Dialogo)
        If Dialogo Is Nothing Then Exit Sub
        Ultimo_Dialogo = Dialogo
        Domande += 1
        Dim Risposta As Object = Risposte.Dequeue()
        If TypeOf Risposta Is String Then
            Dialogo.Controls.OfType(Of TextBox)().First().Text = Risposta
            Risposta = DialogResult.OK
        End If
        Dialogo.DialogResult = Risposta
    End Sub

End Module
