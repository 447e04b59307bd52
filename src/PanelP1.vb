''' <summary>The panel the report forms lay their progress display on.</summary>
Public Class PanelP1
    Inherits Panel
End Class
