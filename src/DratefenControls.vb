Public Class DratefenTabControl
    Inherits TabControl

    Public Sub New()
        ' Pages look their ImageKey up in this list (Mono needs one to be there).
        ImageList = New ImageList()
    End Sub
End Class

Public Class DratefenTabPage
    Inherits TabPage
End Class

Public Class DratefenGroupBox
    Inherits GroupBox
End Class

Public Class DratefenTrackBar
    Inherits TrackBar
End Class
