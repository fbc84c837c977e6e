' The wizard's own TabControl: the designer sets only standard properties on it.
Public Class DratefenTabControl
    Inherits TabControl
End Class
