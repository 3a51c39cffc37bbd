' Fetches an embedded project resource object by its key.
Namespace ELVONIA.Common
Public Class DocRes
    Public Shared Function GetRTFStream(ByVal DocID As String)
        ' ResourceManager.GetObject returns Nothing when no resource matches DocID.
        Return My.Resources.Resources.ResourceManager.GetObject(DocID)
    End Function
End Class
End Namespace
