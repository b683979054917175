''' <summary>
''' Declares a public class with no fields or methods in its body.
''' </summary>
Public Class frm_HelpSavingsMeasures

End Class
