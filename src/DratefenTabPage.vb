' The wizard's own TabPage: the designer sets only standard properties on it.
Public Class DratefenTabPage
    Inherits TabPage
End Class
