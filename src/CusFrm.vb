''' <summary>
''' Declares the public class CusFrm; this declaration adds no members or behavior.
''' </summary>
Public Class CusFrm

End Class
