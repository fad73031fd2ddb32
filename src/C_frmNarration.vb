''' <summary>
''' Declares the public class C_frmNarration with an empty body, adding no fields or methods.
''' </summary>
Public Class C_frmNarration

End Class
