' SQUELETTE.
Public Class BtLettres
    Inherits Form
End Class
