''' <summary>
''' Holds no logic; the designer half shows the Swedish help text on the cylinder speed in this fixed dialog.
''' </summary>
Public Class Cspeedswe

End Class
