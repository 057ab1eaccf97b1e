''' <summary>
''' Results window. Form1.Testo_Finestra_Testo writes each calculation's summary into TextBox1.
''' </summary>
Public Class Form4

End Class
