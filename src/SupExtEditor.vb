Imports IntellicadMgd = IntelliCAD.ApplicationServices

Public Module SupExtEditor

    ' The host's active editor window.
    Public Function ActEdt() As Form
        Return IntellicadMgd.Application.MainWindow
    End Function

    ' The window's bounds in screen coordinates.
    Public Function WindowsRect(ByVal EdtWnd As Form) As Rectangle
        Return EdtWnd.Bounds
    End Function

End Module
