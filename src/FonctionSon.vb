' SQUELETTE (issue 4).
Module FonctionSon
    Public Sub traitementPhonemes()
    End Sub
    Public Sub traitementLettres()
    End Sub
End Module
