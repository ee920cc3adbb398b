Imports System.Data.SqlServerCe
Imports CuniCriav1
Imports CuniCriav1.AviCDatosDataSetTableAdapters

' The data layer on a fresh copy of the built empty database (Resource\DataNew.sdf) in a folder of its own, which
' the adapters reach through |DataDirectory|: what the TableAdapters and the TableAdapterManager save comes back
' through Fill, and SqlCeEngine compacts, verifies and repairs the file.
Public Class DataLayerTests
    Implements IDisposable

    ''' <summary>
    ''' Each instance gets its own folder, named with a new GUID. xUnit builds a new instance for
    ''' each Fact and disposes it afterwards, so no two tests share a database file.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "CuniCriaDatos" & Guid.NewGuid().ToString("N"))
    Private ReadOnly database As String = Path.Combine(folder, "AviCDatos.sdf")

    Public Sub New()
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resource", "DataNew.sdf"), database)
        ' This is set after the copy, so that every adapter's |DataDirectory| path resolves,
        ' through SqlCeConnection.FilePath, to the copy in this folder.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clearing the value makes FilePath fall back to the program's folder for any later
        ' connection. The recursive delete then removes the copy and any .tmp or .repair files a
        ' test left behind.
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub BirdsSavedByUpdateComeBackThroughFill()
        Dim ds As New AviCDatosDataSet()
        Dim adapter As New PajarosTableAdapter()
        adapter.Fill(ds.Pajaros)
        Assert.Equal(0, ds.Pajaros.Count)
        For Each name In {"Piolín", "Canela", "Sin anilla"}
            Dim row = ds.Pajaros.NewPajarosRow()
            row("Pajaro") = name
            row("Año") = "2024"
            row("Sexo") = "M"
            row("PrecioVenta") = 12.5D
            row("FechaNacimiento") = #3/15/2024#
            row("Marcar1") = True
            row("Foto") = New Byte() {1, 2, 3}
            row("1Nuevo200") = "dato " & name
            ds.Pajaros.AddPajarosRow(row)
        Next
        ' All three rows are in the Added state, so Update runs one insert per row and reports 3.
        Assert.Equal(3, adapter.Update(ds.Pajaros))

        adapter.Fill(ds.Pajaros)
        ds.Pajaros.Select("Pajaro = 'Canela'")(0)("Anilla") = "ES-123"
        ds.Pajaros.Select("Pajaro = 'Sin anilla'")(0).Delete()
        ' One modified row plus one deleted row makes 2 affected rows. The unchanged Piolín row is
        ' not sent.
        Assert.Equal(2, adapter.Update(ds.Pajaros))

        Dim again As New AviCDatosDataSet()
        Dim fresh As New PajarosTableAdapter()
        ' A new DataSet and a new adapter are used, so the checks below read what is in the file,
        ' not the rows left in memory.
        Assert.Equal(2, fresh.Fill(again.Pajaros))
        Dim canela = again.Pajaros.Select("Pajaro = 'Canela'")(0)
        Assert.Equal("ES-123", canela("Anilla"))
        Assert.Equal("2024", canela("Año"))
        Assert.Equal(12.5D, canela("PrecioVenta"))
        Assert.Equal(#3/15/2024#, canela("FechaNacimiento"))
        Assert.Equal(True, canela("Marcar1"))
        Assert.Equal(New Byte() {1, 2, 3}, CType(canela("Foto"), Byte()))
        Assert.Equal("dato Canela", canela("1Nuevo200"))
        Assert.True(canela.IsNull("Nota"))
        ' Piolín was never given an Anilla, so the column must come back as DBNull rather than as
        ' an empty string.
        Assert.Equal(1, again.Pajaros.Select("Pajaro = 'Piolín' AND Anilla IS NULL").Length)
        Assert.Empty(again.Pajaros.Select("Pajaro = 'Sin anilla'"))
    End Sub

    <Fact>
    Public Sub EveryTableAdapterWritesAndReadsEveryColumn()
        Dim ds As New AviCDatosDataSet()
        For Each table As DataTable In ds.Tables
            Dim row = table.NewRow()
            For Each column As DataColumn In table.Columns
                ' AutoIncrement columns are left for the database to number. Every other column
                ' gets the value Sample derives from its ordinal.
                If Not column.AutoIncrement Then row(column) = Sample(column)
            Next
            table.Rows.Add(row)
            Assert.Equal(1, NewAdapter(table).Update(table))
        Next
        Dim again As New AviCDatosDataSet()
        For Each table As DataTable In again.Tables
            ' Exactly one row per table is expected, which holds only while every table in the
            ' copied database starts empty.
            Assert.Equal(1, NewAdapter(table).Fill(table))
            For Each column As DataColumn In table.Columns
                If column.AutoIncrement Then
                    ' The first generated key is expected to be 1 in each table.
                    Assert.Equal(1, table.Rows(0)(column))
                Else
                    ' Sample is deterministic for a column, so calling it again gives the value
                    ' that was written.
                    Assert.Equal(Sample(column), table.Rows(0)(column))
                End If
            Next
        Next
    End Sub

    <Fact>
    Public Sub UpdateAllSavesANewPairItsChicksAndADeletion()
        ' A season with a pair, a clutch and a chick, saved table by table (as parejas.4.vb does) and read back.
        Dim ds As New AviCDatosDataSet()
        Dim temporadas As New temporadaTableAdapter(), parejas As New ParejasTableAdapter()
        Dim puestas As New PuestasTableAdapter(), crias As New CriasTableAdapter()
        Dim season = ds.temporada.NewRow()
        season("año") = "2024"
        ds.temporada.Rows.Add(season)
        temporadas.Update(ds.temporada)
        temporadas.Fill(ds.temporada)
        season = ds.temporada(0)
        Dim pair = ds.Parejas.NewRow()
        pair("Pareja") = "Primera"
        pair.SetParentRow(season, ds.Relations("temporada_Parejas"))
        ds.Parejas.Rows.Add(pair)
        parejas.Update(ds.Parejas)
        parejas.Fill(ds.Parejas)
        Dim clutch = ds.Puestas.NewRow()
        clutch("N_puesta") = "1"
        clutch.SetParentRow(ds.Parejas(0), ds.Relations("Parejas_Puestas"))
        ds.Puestas.Rows.Add(clutch)
        puestas.Update(ds.Puestas)
        puestas.Fill(ds.Puestas)
        clutch = ds.Puestas(0)
        Dim chick = ds.Crias.NewRow()
        chick("NumeroHuevo") = "viejo"
        chick.SetParentRow(clutch, ds.Relations("Parejas_Crias"))
        ds.Crias.Rows.Add(chick)
        crias.Update(ds.Crias)
        crias.Fill(ds.Crias)

        ' In one UpdateAll: a new pair in the season, two new chicks in the clutch, the old chick deleted.
        Dim newPair = ds.Parejas.NewRow()
        newPair("Pareja") = "Nueva"
        newPair.SetParentRow(season, ds.Relations("temporada_Parejas"))
        ds.Parejas.Rows.Add(newPair)
        For Each egg In {"1", "2"}
            Dim newChick = ds.Crias.NewRow()
            newChick("NumeroHuevo") = egg
            newChick.SetParentRow(clutch, ds.Relations("Parejas_Crias"))
            ds.Crias.Rows.Add(newChick)
        Next
        ' Delete on a saved row only marks it as Deleted, so the delete reaches the database at
        ' the next UpdateAll.
        ds.Crias.Select("NumeroHuevo = 'viejo'")(0).Delete()
        Dim manager As New TableAdapterManager With {
            .BackupDataSetBeforeUpdate = False,
            .temporadaTableAdapter = temporadas, .ParejasTableAdapter = parejas,
            .PuestasTableAdapter = puestas, .CriasTableAdapter = crias,
            .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        ' The 4 is one inserted pair, plus two inserted chicks, plus one deleted chick.
        Assert.Equal(4, manager.UpdateAll(ds))
        Assert.False(ds.HasChanges())
        ' The first UpdateAll accepted the changes, so a second call finds nothing to save and
        ' returns 0.
        Assert.Equal(0, manager.UpdateAll(ds))

        Dim again As New AviCDatosDataSet()
        For Each table As DataTable In {again.temporada, again.Parejas, again.Puestas, again.Crias}
            NewAdapter(table).Fill(table)
        Next
        Assert.Equal(2, again.Parejas.Count)
        Assert.Equal(season("IDtemporada"), again.Parejas.Select("Pareja = 'Nueva'")(0)("EnlaceParejas"))
        ' Select("", "NumeroHuevo") sorts the rows by egg number, so the array is exactly "1",
        ' "2", and the deleted "viejo" row is gone.
        Assert.Equal({"1", "2"}, again.Crias.Select("", "NumeroHuevo").Select(Function(r) CStr(r("NumeroHuevo"))).ToArray())
        Assert.All(again.Crias.Select(), Sub(r) Assert.Equal(clutch("IDpuestas"), r("EnlaceCrias")))
    End Sub

    <Fact>
    Public Sub UpdateAllChecksItsArgumentAndConnectionAndUndoesAFailedSave()
        Dim manager As New TableAdapterManager()
        ' A Nothing DataSet is rejected before any adapter or connection is used.
        Assert.Throws(Of ArgumentNullException)(Sub() manager.UpdateAll(Nothing))
        Dim ds As New AviCDatosDataSet()
        ' With no changes, UpdateAll returns 0 even though no adapter is set.
        Assert.Equal(0, manager.UpdateAll(ds))
        Dim bird = ds.Pajaros.NewRow()
        bird("Pajaro") = "Sin adaptador"
        ds.Pajaros.Rows.Add(bird)
        ' Once a Pajaros row is pending and no PajarosTableAdapter is assigned, the same call
        ' throws instead.
        Assert.Throws(Of ApplicationException)(Sub() manager.UpdateAll(ds))

        ' A chick deleted that is no longer in the database makes the save fail: the new bird is not kept.
        Dim crias As New CriasTableAdapter()
        Dim chick = ds.Crias.NewRow()
        ds.Crias.Rows.Add(chick)
        crias.Update(ds.Crias)
        crias.Fill(ds.Crias)
        Dim other As New AviCDatosDataSet()
        crias.Fill(other.Crias)
        other.Crias(0).Delete()
        ' The chick is deleted through a second DataSet, so ds still holds the deleted row as
        ' Unchanged.
        crias.Update(other.Crias)
        ds.Crias(0).Delete()
        manager.PajarosTableAdapter = New PajarosTableAdapter()
        manager.CriasTableAdapter = crias
        ' Deleting that stale row affects 0 rows, which raises the concurrency error in the middle
        ' of the save.
        Assert.Throws(Of DBConcurrencyException)(Sub() manager.UpdateAll(ds))
        Assert.Equal(DataRowState.Added, bird.RowState)
        ' The database is unchanged: the bird is still Added in memory, and no bird was saved.
        Assert.Equal(0, New PajarosTableAdapter().Fill(other.Pajaros))
    End Sub

    <Fact>
    Public Sub EngineCompactsVerifiesAndRepairsTheFile()
        Dim ds As New AviCDatosDataSet()
        ' 400 rows, each with a 400-character note, make the file large enough that its middle
        ' holds bird data.
        For i = 1 To 400
            Dim row = ds.Pajaros.NewRow()
            row("Pajaro") = "Pájaro " & i
            row("Nota") = New String("x"c, 400)
            ds.Pajaros.Rows.Add(row)
        Next
        Call New PajarosTableAdapter().Update(ds.Pajaros)

        Dim engine As New SqlCeEngine("Data Source = " & database)
        Assert.True(engine.Verify())
        engine.Compact("Data Source = " & database & ".tmp")
        engine.Dispose()
        Assert.True(New SqlCeEngine("Data Source = " & database & ".tmp").Verify())
        File.Delete(database)
        File.Move(database & ".tmp", database)
        Assert.Equal(400, New PajarosTableAdapter().Fill(New AviCDatosDataSet().Pajaros))

        ' Damage one page in the middle of the birds: Verify sees it, Repair keeps the rows that can be read.
        Using file As New FileStream(database, FileMode.Open)
            ' The offset is the middle of the file rounded down to a multiple of 4096, plus 8. For
            ' example, a 1,000,000-byte file gives 1,000,000 \ 2 = 500,000, then 500,000 \ 4096 =
            ' 122, then 122 × 4096 + 8 = 499,720.
            file.Position = (file.Length \ 2 \ 4096) * 4096 + 8
            file.Write(Enumerable.Repeat(CByte(&HFF), 2000).ToArray(), 0, 2000)
        End Using
        engine = New SqlCeEngine("Data Source = " & database)
        Assert.False(engine.Verify())
        ' A Nothing destination makes Repair rebuild into a .repair file beside the database,
        ' which then replaces the database itself.
        engine.Repair(Nothing, RepairOption.RecoverCorruptedRows)
        Assert.True(engine.Verify())
        Dim kept = New PajarosTableAdapter().Fill(New AviCDatosDataSet().Pajaros)
        ' At least one row lost, and at least 300 of the 400 rows kept.
        Assert.InRange(kept, 300, 399)
    End Sub

    ''' <summary>The TableAdapter of a table of the DataSet (e.g. PajarosTableAdapter for Pajaros).</summary>
    Private Shared Function NewAdapter(table As DataTable) As Object
        ' The adapter type name is built from the table name, so this works only for tables whose
        ' adapter follows the TableName plus TableAdapter pattern. The result is Object, so Fill
        ' and Update are late-bound calls.
        Return Activator.CreateInstance(GetType(TableAdapterManager).Assembly.GetType("CuniCriav1.AviCDatosDataSetTableAdapters." & table.TableName & "TableAdapter"))
    End Function

    ''' <summary>A value of the column's type, different for each column.</summary>
    Private Shared Function Sample(column As DataColumn) As Object
        Select Case column.DataType
            Case GetType(String)
                Dim text = "ñ " & column.ColumnName
                ' Text is cut to MaxLength when the column has a limit. MaxLength is -1 when there
                ' is no limit. For example, a 4-character column named Nota gets "ñ No".
                Return If(column.MaxLength > 0, Left(text, column.MaxLength), text)
            ' Values derive from the column's ordinal, so columns differ. For example, ordinal 3
            ' gives 4 as an Integer, 3.25 as a Decimal, and False as a Boolean.
            Case GetType(Integer) : Return column.Ordinal + 1
            Case GetType(Decimal) : Return column.Ordinal + 0.25D
            Case GetType(Date) : Return #2/29/2024 10:30:00 AM#.AddDays(column.Ordinal)
            Case GetType(Boolean) : Return column.Ordinal Mod 2 = 0
            Case GetType(Byte()) : Return New Byte() {1, CByte(column.Ordinal), 255}
        End Select
        ' A column of any other type stops the test and names the type.
        Throw New NotSupportedException(column.DataType.Name)
    End Function
End Class
