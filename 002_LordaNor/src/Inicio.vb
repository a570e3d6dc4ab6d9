Module Inicio
    Sub Main()
        Application.EnableVisualStyles()
    End Sub
End Module
