' Starts the program: turns on visual styles, which the buttons rely on, and runs the board.
Module Program
    Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New Form1)
    End Sub
End Module
