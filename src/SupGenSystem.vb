Public Module SupGenSystem

    ' Lets Windows Forms process the messages waiting.
    Public Sub DoEvents()
        System.Windows.Forms.Application.DoEvents()
    End Sub

End Module
