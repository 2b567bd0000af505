''' <summary>
''' The number that a form opens: the OPD visit (GeneralExamination, RefLetter) or the admission
''' (Laser). Shared, so every New glob reads the value that the main window set.
''' </summary>
Public Class glob
    Public Shared od As Integer
End Class
