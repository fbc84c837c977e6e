' The wizard's own GroupBox: the designer sets only standard properties on it.
Public Class DratefenGroupBox
    Inherits GroupBox
End Class
