''' <summary>
''' Hover panel of the battery icon on the dock: the icon and the battery state, laid out as the
''' antivirus panel.
''' </summary>
Public Class batpan
    Inherits avpan
End Class
