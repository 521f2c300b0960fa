' Stand-in for "Configuration_ALBETIX SA.exe", the set-up tool of the weighbridge indicator's
' port (the indicator is not here): a plain window that ends the program when the user closes it.
Imports System.Windows.Forms

Module ConfigurationAlbetix
    Sub Main()
        Application.Run(New Form With {.Text = "Configuration ALBETIX SA"})
    End Sub
End Module
