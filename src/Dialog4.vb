''' <summary>
''' Dialog that shows the result of Code &gt; Encode or Decode, closed with OK.
''' </summary>
Public Class Dialog4

End Class
