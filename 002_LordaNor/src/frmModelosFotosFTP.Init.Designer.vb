Partial Class frmModelosFotosFTP

    'Coluna declarada no designer e que ele não criava.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.colmodelofoto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmodelofoto.FieldName = "modelofoto"
        Me.colmodelofoto.Name = "colmodelofoto"
        Me.colmodelofoto.OptionsColumn.AllowEdit = False
        Me.colmodelofoto.OptionsColumn.AllowFocus = False
        Me.GridView1.Columns.Add(Me.colmodelofoto)
    End Sub

End Class
