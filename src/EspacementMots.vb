' SQUELETTE.
Public Class EspacementMots
    Inherits Form
End Class
