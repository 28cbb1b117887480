' Stand-in for the IntelliCAD host's ApplicationServices.Application, with only what ToolPac calls.
' The CAD system is not rebuilt: MainWindow is a plain form with fixed bounds in place of its editor
' window, and ShowModalDialog shows a form modally over it.
Namespace ApplicationServices

    Public Class Application

        Public Shared ReadOnly MainWindow As New Form With {.Bounds = New Rectangle(100, 100, 800, 600)}

        Public Shared Function ShowModalDialog(ByVal Frm As Form) As DialogResult
            Return Frm.ShowDialog(MainWindow)
        End Function

    End Class

End Namespace
