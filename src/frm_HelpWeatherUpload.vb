''' <summary>
''' Declares a public class that has no state or methods in its body.
''' </summary>
Public Class frm_HelpWeatherUpload

End Class
