''' <summary>
''' Dialog that asks for the name of the file to open and decode, with OK and Cancel.
''' </summary>
Public Class Dialog3

End Class
