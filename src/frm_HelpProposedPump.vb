''' <summary>
''' Declares a public class with no members, so it holds no logic.
''' </summary>
Public Class frm_HelpProposedPump

End Class
