' Stand-in for ZallaTia, the maker's licence library, which can't be had here.
' It holds only the three functions that Form1.CONTROLLA_SERIALE calls. It decodes nothing, reads
' no serial and issues no key: each function gives an empty string, so the licence check always
' refuses and the copy stays unlicensed.
Module ZallaTia

    Public Function ZallaTia_STRINGHE_DECRIPTA_1_0(ByVal Testo As String, ByVal Chiave As String) As String
        Return ""
    End Function

    Public Function ZallaTia_CODICE_GET_SERIAL_UUID(ByVal Indice As Integer, ByVal Completo As Boolean) As String
        Return ""
    End Function

    Public Function ZallaTia_CODICE_Key_Lotto_Calculator_1_0(ByVal Seriale As String) As String
        Return ""
    End Function

End Module
