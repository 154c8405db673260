''' <summary>
''' Declares the public class ucRule, giving it no members or behavior here.
''' </summary>
Public Class ucRule

End Class
