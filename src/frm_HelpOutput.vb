''' <summary>
''' Declares a public class whose body is empty, so it defines no logic.
''' </summary>
Public Class frm_HelpOutput

End Class
