''' <summary>
''' DANFE Etiqueta: uma etiqueta por linha de danfe_etiqueta, cujas linhas de texto a tela que imprime preenche antes de
''' passar o DataSet no DataSource (ShowPreview/Print).
''' </summary>
Public Class rptDanfeEtiqueta1

End Class
