''' <summary>
''' Holds no logic; the designer half shows the Swedish help text on kW per m3 and cost per kW in this fixed dialog.
''' </summary>
Public Class Costm3Swe

End Class
