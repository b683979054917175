''' <summary>
''' Declares a public class with an empty body that defines no members.
''' </summary>
Public Class frm_HelpSavingsSummary

End Class
