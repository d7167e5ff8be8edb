' SQUELETTE (issue 5).
Module Syllabe
    Public Sub syllabiser()
    End Sub
    Public Sub syllabeUnMot()
    End Sub
End Module
