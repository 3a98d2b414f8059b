''' <summary>
''' Holds no logic; the designer half shows the help text on the cylinder speed in this fixed dialog.
''' </summary>
Public Class Cspeed

End Class
