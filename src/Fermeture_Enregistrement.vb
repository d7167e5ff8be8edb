' SQUELETTE.
Public Class Fermeture_Enregistrement
    Inherits Form
End Class
