''' <summary>
''' Declares a class whose body here defines no members, fields or event handlers.
''' </summary>
Public Class HelpBox1

End Class
