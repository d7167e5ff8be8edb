' SQUELETTE.
Public Class SetUpMotsOutil
    Inherits Form
End Class
