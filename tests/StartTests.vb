Imports CuniCriav1.AviCDatosDataSetTableAdapters

Public Class StartTests
    <Fact>
    Public Sub ProgramStartsOnTheRegisterLoadedFromTheDatabase()
        ' Start lays a fresh database and runs this lambda before Form1 is shown, so the row
        ' written here is what the main window loads.
        Dim main = Support.Start(Sub()
                                     Dim table As New CuniCriav1.AviCDatosDataSet.PajarosDataTable()
                                     Dim row = table.NewPajarosRow()
                                     row.Pajaro = "Canela" : row.Jaula = "7" : row.Sexo = "H"
                                     table.AddPajarosRow(row)
                                     Dim adapter As New PajarosTableAdapter()
                                     ' Update inserts the added row into the database file;
                                     ' without it the row stays only in this in-memory table.
                                     adapter.Update(table)
                                 End Sub)
        Support.OnUi(Sub()
                         Assert.True(main.Visible)
                         ' The new-row placeholder is left out, so the count of one is just the
                         ' Canela row.
                         Assert.Equal(1, main.PajarosDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
                         Assert.Equal("Canela", main.PajaroTextBox.Text)
                         ' Messages holds the message-box texts since Reset; Nothing means startup
                         ' showed no box.
                         Assert.Equal(Nothing, Support.Messages.FirstOrDefault())
                     End Sub)
    End Sub
End Class
