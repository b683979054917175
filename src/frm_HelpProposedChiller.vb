''' <summary>
''' Declares a public class that contains no fields, properties or methods here.
''' </summary>
Public Class frm_HelpProposedChiller

End Class
