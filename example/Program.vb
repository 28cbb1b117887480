Module Program

    ' Does a ToolPac command's part: asks for a line of text and prints what comes back.
    Sub Main()
        Console.WriteLine(GenInputMod.InputWindow("Enter a layer name:", "ToolPac example", "Layer1"))
    End Sub

End Module
