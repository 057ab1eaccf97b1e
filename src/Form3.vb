''' <summary>
''' About and licence window. Form1.CONTROLLA_SERIALE sets its height, Panel1 and Label9.
''' </summary>
Public Class Form3

End Class
