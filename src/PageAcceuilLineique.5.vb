' À écrire (placeholder de construction) : contrôles des saisies appelés par PageAcceuilLineique.3.vb.
Partial Public Class PageAcceuilLineique
    Function verifnum(ByVal ePB As String, ByVal emur As String, ByVal Ris As String) As Boolean
        Throw New NotImplementedException()
    End Function
    Function appd() As Boolean
        Throw New NotImplementedException()
    End Function
    Function verifd(ByVal d As String) As Boolean
        Throw New NotImplementedException()
    End Function
    Function verifepPB(ByVal x As Double) As Boolean
        Throw New NotImplementedException()
    End Function
    Function verifepmur(ByVal x As Double) As Boolean
        Throw New NotImplementedException()
    End Function
    Function verifRis(ByVal x As Double) As Boolean
        Throw New NotImplementedException()
    End Function
End Class
