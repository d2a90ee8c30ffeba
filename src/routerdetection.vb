''' <summary>
''' Declares routerdetection with no members, so it holds no state or behavior.
''' </summary>
Public Class routerdetection

End Class
