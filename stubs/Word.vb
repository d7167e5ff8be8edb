' Stand-in for Microsoft.Office.Interop.Word: Word is a host program that is not rebuilt here.
' Only the members that Editeur calls; the running Word is never found (GetActiveObject throws).
Namespace Microsoft.Office.Interop.Word
    Public Interface Application
        ReadOnly Property Documents As Documents
        ReadOnly Property Selection As Selection
    End Interface
    Public Interface Documents
        Function Add() As Object
    End Interface
    Public Interface Selection
        Sub Paste()
        Sub WholeStory()
        Sub Copy()
    End Interface
End Namespace
