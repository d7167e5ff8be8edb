' SQUELETTE (issue 3).
Public Class AboutBox1
    Inherits Form
End Class
