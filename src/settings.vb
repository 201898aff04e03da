''' <summary>
''' Declares the settings class; this part of it adds no members.
''' </summary>
Public Class settings

End Class
