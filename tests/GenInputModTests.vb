''' <summary>
''' Tests drive the modal InputWindow dialog by arming a polling timer first, because InputWindow
''' blocks until the dialog closes. The timer's callback then finds the open dialog and plays the
''' user's part on it.
''' </summary>
Public Class GenInputModTests

    ' Waits for the dialog that InputWindow opens, then acts on it as a user would.
    Private Shared Sub WhenShown(ByVal Act As Action(Of GenInputCls))
        ' A Windows Forms timer ticks only while messages are pumped, which here happens inside
        ' the dialog's modal loop.
        Dim Tmr As New Timer With {.Interval = 100}
        AddHandler Tmr.Tick, Sub()
                                 For Each Frm As Form In Application.OpenForms
                                     If TypeOf Frm Is GenInputCls AndAlso Frm.Visible Then
                                         ' Stopping before Act keeps the action to a single run,
                                         ' even if Act pumps messages.
                                         Tmr.Stop()
                                         Act(CType(Frm, GenInputCls))
                                         Exit For
                                     End If
                                 Next
                             End Sub
        Tmr.Start()
    End Sub

    <Fact>
    Public Sub OkReturnsTheTypedText()
        Dim Seen As String = ""
        Dim Shown As GenInputCls = Nothing
        WhenShown(Sub(Dlg)
                      Shown = Dlg
                      ' The title, prompt and default text are recorded before the text box is
                      ' overwritten.
                      Seen = Dlg.Text & "|" & Dlg.DesLbl.Text & "|" & Dlg.TxtBox.Text
                      Dlg.TxtBox.Text = "typed"
                      Dlg.AcceptButton.PerformClick()
                  End Sub)
        Assert.Equal("typed", GenInputMod.InputWindow("Prompt:", "Title", "default"))
        Assert.Equal("Title|Prompt:|default", Seen)
        Assert.True(Shown.IsDisposed)
    End Sub

    <Fact>
    Public Sub CancelReturnsEmpty()
        WhenShown(Sub(Dlg)
                      Dlg.TxtBox.Text = "typed"
                      Dlg.CancelButton.PerformClick()
                  End Sub)
        ' Cancel discards the typed text.
        Assert.Equal("", GenInputMod.InputWindow("Prompt:", "Title", "default"))
    End Sub

End Class
