Partial Module VariaveisPublicas
    ' Text shown by frmRespostaAI.
    Public stAI As StructureAI

    Structure StructureAI
        Dim texto As String
    End Structure
End Module
