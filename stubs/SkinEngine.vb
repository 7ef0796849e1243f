' Stand-in for the native Windows skin engine, which can't be had here. It paints nothing: it
' remembers the skin resource ID set for each window handle and prints one line per call.
Public Class SkinEngine
    Private ReadOnly resIDs As New Dictionary(Of Integer, Integer)

    Public Sub SetWindowResID(hWnd As Integer, resID As Integer)
        resIDs(hWnd) = resID
        Console.WriteLine("SetWindowResID hWnd=" & hWnd & " resID=" & resID)
    End Sub

    ''' <summary>The resource ID last set for the handle, or 0 where none was set.</summary>
    Public Function GetWindowResID(hWnd As Integer) As Integer
        Dim resID As Integer = 0
        resIDs.TryGetValue(hWnd, resID)
        Return resID
    End Function
End Class
