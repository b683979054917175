''' <summary>
''' Declares a public class with an empty body, holding no state or methods.
''' </summary>
Public Class frm_HelpOutputNew

End Class
