' The wizard's own TrackBar: the designer sets only standard properties on it.
Public Class DratefenTrackBar
    Inherits TrackBar
End Class
