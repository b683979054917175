''' <summary>
''' Declares a form class whose shown body has no members.
''' </summary>
Public Class frm_HelpInputNew

End Class
