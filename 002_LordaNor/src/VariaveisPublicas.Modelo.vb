Partial Module VariaveisPublicas
    Partial Structure StructureModelo
        Dim inicio_consulta As Date
        Dim final_consulta As Date
    End Structure
End Module
