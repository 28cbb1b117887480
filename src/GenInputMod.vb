' Shows the input dialog centred over the active editor window with the given title, prompt and
' default text, returning the edited text on Accept and an empty string otherwise.
Imports IntellicadMgd = IntelliCAD.ApplicationServices

Public Module GenInputMod

    Public Function InputWindow(ByVal PmtStr As String, ByVal TitStr As String, ByVal DefStr As String) As String

        Dim FinStr As String = ""
        Dim WndRct As Rectangle = SupExtEditor.WindowsRect(SupExtEditor.ActEdt())
        Dim EdtFrm As New GenInputCls

        With EdtFrm

            .Top = CType(WndRct.Top + ((WndRct.Height - .Height) / 2), Integer)
            ' Example: window left 100, width 1000 and form width 400 give left 100 + 300 = 400.
            .Left = CType(WndRct.Left + ((WndRct.Width - .Width) / 2), Integer)

            .Text = TitStr                  'window name
            .DesLbl.Text = PmtStr           'user prompt
            .TxtBox.Text = DefStr           'data input

            IntellicadMgd.Application.ShowModalDialog(EdtFrm)

            If .DialogResult = Windows.Forms.DialogResult.OK Then
                FinStr = .TxtBox.Text
            End If

        End With

        EdtFrm.Dispose()
        EdtFrm = Nothing

        Return FinStr

    End Function

End Module
