Option Strict Off
Option Explicit On

Namespace AviCDatosDataSetTableAdapters

    ' Saves the changes of a whole AviCDatosDataSet through the TableAdapters that are set, in one transaction, as
    ' the DataSet designer's TableAdapterManager does: parent tables before their children for inserts and updates
    ' (temporada, Parejas, Puestas, Crias; Concursos, ConcursoAves), children first for deletes.
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")> _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Starts at the enum's zero value, InsertUpdateDelete, so a new manager sends inserts
        ''' before updates unless UpdateOrder is set to UpdateInsertDelete; deletes run last in both
        ''' orders.
        ''' </summary>
        Private _updateOrder As UpdateOrderOption
        ''' <summary>
        ''' Any adapter field left Nothing drops its table from all three passes of UpdateAll, from
        ''' the connection and transaction rebinding, and from the Connection fallback search, so
        ''' pending changes in that table stay in the DataSet untouched.
        ''' </summary>
        Private _categoriasTableAdapter As CategoriasTableAdapter
        Private _cientesTableAdapter As CientesTableAdapter
        Private _concursoAvesTableAdapter As ConcursoAvesTableAdapter
        Private _concursosTableAdapter As ConcursosTableAdapter
        Private _criadoresTableAdapter As CriadoresTableAdapter
        Private _criasTableAdapter As CriasTableAdapter
        Private _especiesTableAdapter As EspeciesTableAdapter
        Private _gastosTableAdapter As GastosTableAdapter
        Private _logotipoTableAdapter As logotipoTableAdapter
        Private _nodrizasTableAdapter As NodrizasTableAdapter
        Private _nuevaTableAdapter As NuevaTableAdapter
        Private _pajarosTableAdapter As PajarosTableAdapter
        Private _parejasTableAdapter As ParejasTableAdapter
        Private _puestasTableAdapter As PuestasTableAdapter
        Private _sbcategoriaTableAdapter As SbcategoriaTableAdapter
        Private _temporadaTableAdapter As temporadaTableAdapter
        Private _tratamientosTableAdapter As TratamientosTableAdapter
        Private _variedadesTableAdapter As VariedadesTableAdapter
        Private _ventasTableAdapter As VentasTableAdapter
        ''' <summary>
        ''' When True, UpdateAll copies the whole DataSet before writing so that a failure can
        ''' restore every row exactly; when False, only the inserted rows are reset after a failure.
        ''' </summary>
        Private _backupDataSetBeforeUpdate As Boolean
        ''' <summary>
        ''' Holds a connection set explicitly through the Connection property; while it is Nothing,
        ''' the Connection getter falls back to the connections of the adapters.
        ''' </summary>
        Private _connection As Global.System.Data.IDbConnection

        ''' <summary>
        ''' UpdateAll only checks for UpdateInsertDelete; every other value, including any integer
        ''' cast to this enum that is not defined, takes the insert-first branch.
        ''' </summary>
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set(value As UpdateOrderOption)
                Me._updateOrder = value
            End Set
        End Property

        ''' <summary>
        ''' Each adapter property only stores the reference; UpdateAll later points that adapter at
        ''' the shared connection and transaction, and restores the adapter's own connection
        ''' afterwards.
        ''' </summary>
        Public Property CategoriasTableAdapter() As CategoriasTableAdapter
            Get
                Return Me._categoriasTableAdapter
            End Get
            Set(value As CategoriasTableAdapter)
                Me._categoriasTableAdapter = value
            End Set
        End Property

        Public Property CientesTableAdapter() As CientesTableAdapter
            Get
                Return Me._cientesTableAdapter
            End Get
            Set(value As CientesTableAdapter)
                Me._cientesTableAdapter = value
            End Set
        End Property

        Public Property ConcursoAvesTableAdapter() As ConcursoAvesTableAdapter
            Get
                Return Me._concursoAvesTableAdapter
            End Get
            Set(value As ConcursoAvesTableAdapter)
                Me._concursoAvesTableAdapter = value
            End Set
        End Property

        Public Property ConcursosTableAdapter() As ConcursosTableAdapter
            Get
                Return Me._concursosTableAdapter
            End Get
            Set(value As ConcursosTableAdapter)
                Me._concursosTableAdapter = value
            End Set
        End Property

        Public Property CriadoresTableAdapter() As CriadoresTableAdapter
            Get
                Return Me._criadoresTableAdapter
            End Get
            Set(value As CriadoresTableAdapter)
                Me._criadoresTableAdapter = value
            End Set
        End Property

        Public Property CriasTableAdapter() As CriasTableAdapter
            Get
                Return Me._criasTableAdapter
            End Get
            Set(value As CriasTableAdapter)
                Me._criasTableAdapter = value
            End Set
        End Property

        Public Property EspeciesTableAdapter() As EspeciesTableAdapter
            Get
                Return Me._especiesTableAdapter
            End Get
            Set(value As EspeciesTableAdapter)
                Me._especiesTableAdapter = value
            End Set
        End Property

        Public Property GastosTableAdapter() As GastosTableAdapter
            Get
                Return Me._gastosTableAdapter
            End Get
            Set(value As GastosTableAdapter)
                Me._gastosTableAdapter = value
            End Set
        End Property

        Public Property logotipoTableAdapter() As logotipoTableAdapter
            Get
                Return Me._logotipoTableAdapter
            End Get
            Set(value As logotipoTableAdapter)
                Me._logotipoTableAdapter = value
            End Set
        End Property

        Public Property NodrizasTableAdapter() As NodrizasTableAdapter
            Get
                Return Me._nodrizasTableAdapter
            End Get
            Set(value As NodrizasTableAdapter)
                Me._nodrizasTableAdapter = value
            End Set
        End Property

        Public Property NuevaTableAdapter() As NuevaTableAdapter
            Get
                Return Me._nuevaTableAdapter
            End Get
            Set(value As NuevaTableAdapter)
                Me._nuevaTableAdapter = value
            End Set
        End Property

        Public Property PajarosTableAdapter() As PajarosTableAdapter
            Get
                Return Me._pajarosTableAdapter
            End Get
            Set(value As PajarosTableAdapter)
                Me._pajarosTableAdapter = value
            End Set
        End Property

        Public Property ParejasTableAdapter() As ParejasTableAdapter
            Get
                Return Me._parejasTableAdapter
            End Get
            Set(value As ParejasTableAdapter)
                Me._parejasTableAdapter = value
            End Set
        End Property

        Public Property PuestasTableAdapter() As PuestasTableAdapter
            Get
                Return Me._puestasTableAdapter
            End Get
            Set(value As PuestasTableAdapter)
                Me._puestasTableAdapter = value
            End Set
        End Property

        Public Property SbcategoriaTableAdapter() As SbcategoriaTableAdapter
            Get
                Return Me._sbcategoriaTableAdapter
            End Get
            Set(value As SbcategoriaTableAdapter)
                Me._sbcategoriaTableAdapter = value
            End Set
        End Property

        Public Property temporadaTableAdapter() As temporadaTableAdapter
            Get
                Return Me._temporadaTableAdapter
            End Get
            Set(value As temporadaTableAdapter)
                Me._temporadaTableAdapter = value
            End Set
        End Property

        Public Property TratamientosTableAdapter() As TratamientosTableAdapter
            Get
                Return Me._tratamientosTableAdapter
            End Get
            Set(value As TratamientosTableAdapter)
                Me._tratamientosTableAdapter = value
            End Set
        End Property

        Public Property VariedadesTableAdapter() As VariedadesTableAdapter
            Get
                Return Me._variedadesTableAdapter
            End Get
            Set(value As VariedadesTableAdapter)
                Me._variedadesTableAdapter = value
            End Set
        End Property

        Public Property VentasTableAdapter() As VentasTableAdapter
            Get
                Return Me._ventasTableAdapter
            End Get
            Set(value As VentasTableAdapter)
                Me._ventasTableAdapter = value
            End Set
        End Property

        ''' <summary>
        ''' Turning this on costs a full in-memory copy of the DataSet on every UpdateAll that has
        ''' changes, made before any rows are written.
        ''' </summary>
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set(value As Boolean)
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property

        ''' <summary>
        ''' Hidden from the property grid; the getter decides which connection UpdateAll uses for
        ''' every adapter, so all managed tables must be reachable through that one connection.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(False)> _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                ' An explicitly set connection always wins, even if the adapters already have
                ' connections of their own.
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                ' Fallback search: adapters are tried in field order and the first one that is set
                ' and has a non-Nothing connection supplies it. For example, with _connection
                ' Nothing, no Categorias adapter and a Cientes adapter holding a connection, the
                ' Cientes connection is returned.
                If ((Not (Me._categoriasTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._categoriasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._categoriasTableAdapter.Connection
                End If
                If ((Not (Me._cientesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._cientesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cientesTableAdapter.Connection
                End If
                If ((Not (Me._concursoAvesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._concursoAvesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._concursoAvesTableAdapter.Connection
                End If
                If ((Not (Me._concursosTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._concursosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._concursosTableAdapter.Connection
                End If
                If ((Not (Me._criadoresTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._criadoresTableAdapter.Connection) Is Nothing)) Then
                    Return Me._criadoresTableAdapter.Connection
                End If
                If ((Not (Me._criasTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._criasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._criasTableAdapter.Connection
                End If
                If ((Not (Me._especiesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._especiesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._especiesTableAdapter.Connection
                End If
                If ((Not (Me._gastosTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._gastosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._gastosTableAdapter.Connection
                End If
                If ((Not (Me._logotipoTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._logotipoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._logotipoTableAdapter.Connection
                End If
                If ((Not (Me._nodrizasTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._nodrizasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nodrizasTableAdapter.Connection
                End If
                If ((Not (Me._nuevaTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._nuevaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nuevaTableAdapter.Connection
                End If
                If ((Not (Me._pajarosTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._pajarosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pajarosTableAdapter.Connection
                End If
                If ((Not (Me._parejasTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._parejasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._parejasTableAdapter.Connection
                End If
                If ((Not (Me._puestasTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._puestasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._puestasTableAdapter.Connection
                End If
                If ((Not (Me._sbcategoriaTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._sbcategoriaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sbcategoriaTableAdapter.Connection
                End If
                If ((Not (Me._temporadaTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._temporadaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._temporadaTableAdapter.Connection
                End If
                If ((Not (Me._tratamientosTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._tratamientosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tratamientosTableAdapter.Connection
                End If
                If ((Not (Me._variedadesTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._variedadesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._variedadesTableAdapter.Connection
                End If
                If ((Not (Me._ventasTableAdapter) Is Nothing) _
                            AndAlso (Not (Me._ventasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ventasTableAdapter.Connection
                End If
                ' Nothing here makes UpdateAll throw an ApplicationException once there are
                ' changes to save, because no connection can be opened.
                Return Nothing
            End Get
            Set(value As Global.System.Data.IDbConnection)
                ' Assigning Nothing clears the explicit choice and brings back the fallback search
                ' through the adapters.
                Me._connection = value
            End Set
        End Property

        ' Update rows in top-down order.
        Private Function UpdateUpdatedRows(ByVal dataSet As AviCDatosDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            ' Running total of the counts returned by each adapter's Update; UpdateAll adds it to
            ' the totals of the insert and delete passes.
            Dim result As Integer = 0
            If (Not (Me._categoriasTableAdapter) Is Nothing) Then
                ' ModifiedCurrent selects only rows in the Modified state, in their current
                ' version; Added, Deleted and Unchanged rows are left for the other passes or
                ' ignored.
                Dim rows() As Global.System.Data.DataRow = dataSet.Categorias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                ' In the insert-first order this drops rows that the insert pass already sent, so
                ' no row reaches the database twice in one call.
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                ' An empty selection skips the adapter call, so adapters for tables without
                ' modified rows never touch the database here.
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._categoriasTableAdapter.Update(rows))
                    ' The rows are remembered so UpdateAll can call AcceptChanges on them only
                    ' after the transaction commits; until then they keep their pending state.
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._cientesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Cientes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._cientesTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            ' Concursos is written well before ConcursoAves, which comes after Ventas near the end
            ' of this pass, matching the parent-first rule for those two tables.
            If (Not (Me._concursosTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Concursos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._concursosTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._criadoresTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Criadores.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._criadoresTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._especiesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Especies.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._especiesTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._gastosTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Gastos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._gastosTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._logotipoTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.logotipo.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._logotipoTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._nodrizasTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Nodrizas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._nodrizasTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._nuevaTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Nueva.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._nuevaTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._pajarosTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Pajaros.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._pajarosTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._sbcategoriaTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Sbcategoria.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._sbcategoriaTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            ' temporada is written here, ahead of Parejas, Puestas and Crias, which follow at the
            ' end of this pass in that order.
            If (Not (Me._temporadaTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.temporada.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._temporadaTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._tratamientosTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tratamientos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tratamientosTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._variedadesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Variedades.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._variedadesTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._ventasTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Ventas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._ventasTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            ' ConcursoAves runs after every other independent table and before the Parejas,
            ' Puestas and Crias chain; the same position is used by the insert pass and mirrored
            ' by the delete pass.
            If (Not (Me._concursoAvesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ConcursoAves.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._concursoAvesTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            ' Parejas is updated after temporada and before Puestas, so a changed key or reference
            ' in a parent row reaches the database before the child rows that use it.
            If (Not (Me._parejasTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Parejas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._parejasTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._puestasTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Puestas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._puestasTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            ' Crias is the last table in the update and insert passes and the first in the delete
            ' pass.
            If (Not (Me._criasTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Crias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._criasTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            ' A zero total means no adapter was called or every adapter reported zero rows;
            ' UpdateAll does not treat that as an error.
            Return result
        End Function

        ' Insert rows in top-down order.
        Private Function UpdateInsertedRows(ByVal dataSet As AviCDatosDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            ' Counts are summed across tables; for example, if the Categorias adapter reports 2
            ' inserted rows and the Crias adapter 3, this returns 5.
            Dim result As Integer = 0
            If (Not (Me._categoriasTableAdapter) Is Nothing) Then
                ' Added selects only new rows that have never been saved; their Update call
                ' carries the adapter's insert command.
                Dim rows() As Global.System.Data.DataRow = dataSet.Categorias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._categoriasTableAdapter.Update(rows))
                    ' allAddedRows serves three later steps: GetRealUpdatedRows filters against
                    ' it, UpdateAll accepts these rows after commit, and on failure without a
                    ' backup it puts them back into the Added state.
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._cientesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Cientes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._cientesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._concursosTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Concursos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._concursosTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._criadoresTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Criadores.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._criadoresTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._especiesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Especies.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._especiesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._gastosTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Gastos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._gastosTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._logotipoTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.logotipo.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._logotipoTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._nodrizasTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Nodrizas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._nodrizasTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._nuevaTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Nueva.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._nuevaTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._pajarosTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Pajaros.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._pajarosTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._sbcategoriaTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Sbcategoria.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._sbcategoriaTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            ' temporada rows are inserted before Parejas, Puestas and Crias rows, so new child
            ' rows that refer to a new temporada row find it already in the database within the
            ' same transaction.
            If (Not (Me._temporadaTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.temporada.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._temporadaTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._tratamientosTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tratamientos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tratamientosTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._variedadesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Variedades.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._variedadesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._ventasTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Ventas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._ventasTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            ' A new ConcursoAves row is inserted after its Concursos parent, which this pass
            ' handles much earlier.
            If (Not (Me._concursoAvesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ConcursoAves.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._concursoAvesTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            ' Parejas goes before Puestas and Puestas before Crias, so each level of the chain is
            ' inserted after the level it depends on.
            If (Not (Me._parejasTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Parejas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._parejasTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._puestasTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Puestas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._puestasTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            ' Crias is inserted last of all, after every table it can depend on.
            If (Not (Me._criasTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Crias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._criasTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            ' The returned count only covers inserts; rows that failed would have thrown instead
            ' of lowering this number.
            Return result
        End Function

        ' Delete rows in bottom-up order.
        Private Function UpdateDeletedRows(ByVal dataSet As AviCDatosDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            ' This pass walks the tables in exactly the reverse of the insert and update order, so
            ' child rows are removed before the parent rows they point to.
            Dim result As Integer = 0
            If (Not (Me._criasTableAdapter) Is Nothing) Then
                ' Deleted selects rows marked for removal; their current version no longer exists,
                ' so the adapter's delete command works from the original values.
                Dim rows() As Global.System.Data.DataRow = dataSet.Crias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._criasTableAdapter.Update(rows))
                    ' Deleted rows go into allChangedRows as well; the AcceptChanges call after
                    ' commit then removes them from their DataTable for good.
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._puestasTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Puestas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._puestasTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            ' Parejas rows are deleted only after their Puestas and Crias children, which this
            ' pass has already handled.
            If (Not (Me._parejasTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Parejas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._parejasTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            ' ConcursoAves is deleted before Concursos, which comes near the end of this pass, so
            ' no contest entry is left pointing at a removed contest.
            If (Not (Me._concursoAvesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ConcursoAves.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._concursoAvesTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._ventasTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Ventas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._ventasTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._variedadesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Variedades.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._variedadesTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._tratamientosTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tratamientos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tratamientosTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            ' temporada rows are removed after the whole Crias, Puestas and Parejas chain.
            If (Not (Me._temporadaTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.temporada.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._temporadaTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._sbcategoriaTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Sbcategoria.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._sbcategoriaTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._pajarosTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Pajaros.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._pajarosTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._nuevaTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Nueva.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._nuevaTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._nodrizasTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Nodrizas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._nodrizasTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._logotipoTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.logotipo.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._logotipoTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._gastosTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Gastos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._gastosTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._especiesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Especies.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._especiesTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._criadoresTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Criadores.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._criadoresTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._concursosTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Concursos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._concursosTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._cientesTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Cientes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._cientesTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            ' Categorias is the last table deleted, mirroring its place as the first table
            ' inserted and updated.
            If (Not (Me._categoriasTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Categorias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing) _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._categoriasTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            ' UpdateAll always runs this pass after the other two, whatever UpdateOrder says.
            Return result
        End Function

        ' Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first.
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            ' A Nothing or empty input is returned as is, and the caller's length check then skips
            ' the adapter call.
            If ((updatedRows Is Nothing) _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            ' With no inserted rows recorded yet, the same array is returned unfiltered; this is
            ' always the case in the UpdateInsertDelete order, where the update pass runs before
            ' any insert.
            If ((allAddedRows Is Nothing) _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            ' Builds a new array instead of changing the input, so the caller's original selection
            ' is left as it was.
            Dim realUpdatedRows As New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                ' Each lookup scans the whole allAddedRows list, so the cost grows with modified
                ' rows times inserted rows. Example: three modified Crias rows, one of which was
                ' just inserted, yield an array of the other two.
                If (allAddedRows.Contains(row) = False) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            ' The result can be empty when every modified row had already been inserted; the
            ' caller then skips that adapter.
            Return realUpdatedRows.ToArray()
        End Function

        ' Update all changes to the dataset.
        Public Overridable Function UpdateAll(ByVal dataSet As AviCDatosDataSet) As Integer
            ' A Nothing DataSet is rejected before anything else; no connection is opened.
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            ' With nothing to save, the method returns 0 at once, without needing a connection or
            ' a transaction.
            If (dataSet.HasChanges = False) Then
                Return 0
            End If
            ' Chosen through the Connection getter: the explicit connection first, else the first
            ' adapter connection found; every adapter is later pointed at this one connection.
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager no contiene información de conexión. Establezca cada propiedad TableAdapter de TableAdapterManager en una instancia de TableAdapter válida.")
            End If
            ' Records whether this call opened the connection, so the Finally block closes only a
            ' connection it opened itself and leaves an already open one open.
            Dim workConnOpened As Boolean = False
            ' Broken is tested as a flag in State; such a connection is closed first so that the
            ' next check sees Closed and reopens it.
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken) _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close()
            End If
            ' Only a Closed connection is opened here; any other state is used as found.
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open()
                workConnOpened = True
            End If
            ' Every write of the three passes runs inside this single transaction, so either all
            ' changes reach the database or, on any error, none do.
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction()
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("La transacción no puede comenzar. La conexión de datos actual no admite transacciones o el estado actual no permite que comience la transacción.")
            End If
            ' Collects modified and deleted rows that were sent, to be accepted after commit.
            Dim allChangedRows As New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            ' Collects inserted rows; besides being accepted after commit, they drive the filter
            ' for updated rows and the reset after a failure.
            Dim allAddedRows As New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            ' Remembers only the adapters whose AcceptChangesDuringUpdate this call switched off,
            ' so the Finally block restores exactly those and leaves adapters that already had it
            ' off unchanged.
            Dim adaptersWithAcceptChangesDuringUpdate As New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            ' Keyed by adapter instance, it stores each adapter's own connection so the Finally
            ' block can give it back after the shared connection was used.
            Dim revertConnections As New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            ' The copy is taken before any write; Merge brings the rows over with their row
            ' states, so restoring it brings back the pending inserts, updates and deletes as they
            ' were.
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try
                '---- Prepare for update -----------
                '
                If (Not (Me._categoriasTableAdapter) Is Nothing) Then
                    ' The adapter's current connection is saved first, because the next line
                    ' replaces it with the shared one.
                    revertConnections.Add(Me._categoriasTableAdapter, Me._categoriasTableAdapter.Connection)
                    ' The cast requires the shared connection to be a SqlCeConnection; any other
                    ' kind fails here, inside the Try, so the transaction is rolled back and the
                    ' error rethrown.
                    Me._categoriasTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    ' The adapter's commands must run in the shared transaction, or the database
                    ' could reject them or commit them apart from the rest.
                    Me._categoriasTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    ' With this switched off the adapter leaves rows in their pending state after
                    ' writing them, so a later rollback can still find and resend them; acceptance
                    ' is deferred until the whole transaction commits.
                    If Me._categoriasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._categoriasTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._categoriasTableAdapter.Adapter)
                    End If
                End If
                ' Rebinding runs in field order, unlike the dependency order of the passes; the
                ' order here does not matter because no rows are written until all adapters are
                ' prepared.
                If (Not (Me._cientesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cientesTableAdapter, Me._cientesTableAdapter.Connection)
                    Me._cientesTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._cientesTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._cientesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cientesTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cientesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._concursoAvesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._concursoAvesTableAdapter, Me._concursoAvesTableAdapter.Connection)
                    Me._concursoAvesTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._concursoAvesTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._concursoAvesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._concursoAvesTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._concursoAvesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._concursosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._concursosTableAdapter, Me._concursosTableAdapter.Connection)
                    Me._concursosTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._concursosTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._concursosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._concursosTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._concursosTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._criadoresTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._criadoresTableAdapter, Me._criadoresTableAdapter.Connection)
                    Me._criadoresTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._criadoresTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._criadoresTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._criadoresTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._criadoresTableAdapter.Adapter)
                    End If
                End If
                ' Crias, the deepest child table, is rebound like the others; its position only
                ' matters in the write passes below.
                If (Not (Me._criasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._criasTableAdapter, Me._criasTableAdapter.Connection)
                    Me._criasTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._criasTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._criasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._criasTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._criasTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._especiesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._especiesTableAdapter, Me._especiesTableAdapter.Connection)
                    Me._especiesTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._especiesTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._especiesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._especiesTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._especiesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._gastosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._gastosTableAdapter, Me._gastosTableAdapter.Connection)
                    Me._gastosTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._gastosTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._gastosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._gastosTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._gastosTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._logotipoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._logotipoTableAdapter, Me._logotipoTableAdapter.Connection)
                    Me._logotipoTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._logotipoTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._logotipoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._logotipoTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._logotipoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nodrizasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nodrizasTableAdapter, Me._nodrizasTableAdapter.Connection)
                    Me._nodrizasTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._nodrizasTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._nodrizasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._nodrizasTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nodrizasTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nuevaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nuevaTableAdapter, Me._nuevaTableAdapter.Connection)
                    Me._nuevaTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._nuevaTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._nuevaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._nuevaTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nuevaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pajarosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pajarosTableAdapter, Me._pajarosTableAdapter.Connection)
                    Me._pajarosTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._pajarosTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._pajarosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pajarosTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pajarosTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._parejasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._parejasTableAdapter, Me._parejasTableAdapter.Connection)
                    Me._parejasTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._parejasTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._parejasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._parejasTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._parejasTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._puestasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._puestasTableAdapter, Me._puestasTableAdapter.Connection)
                    Me._puestasTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._puestasTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._puestasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._puestasTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._puestasTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sbcategoriaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sbcategoriaTableAdapter, Me._sbcategoriaTableAdapter.Connection)
                    Me._sbcategoriaTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._sbcategoriaTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._sbcategoriaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sbcategoriaTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sbcategoriaTableAdapter.Adapter)
                    End If
                End If
                ' temporada is prepared like every other adapter; nothing is written until all
                ' adapters share the connection and transaction.
                If (Not (Me._temporadaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._temporadaTableAdapter, Me._temporadaTableAdapter.Connection)
                    Me._temporadaTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._temporadaTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._temporadaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._temporadaTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._temporadaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tratamientosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tratamientosTableAdapter, Me._tratamientosTableAdapter.Connection)
                    Me._tratamientosTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tratamientosTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tratamientosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tratamientosTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tratamientosTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._variedadesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._variedadesTableAdapter, Me._variedadesTableAdapter.Connection)
                    Me._variedadesTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._variedadesTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._variedadesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._variedadesTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._variedadesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ventasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ventasTableAdapter, Me._ventasTableAdapter.Connection)
                    Me._ventasTableAdapter.Connection = CType(workConnection, Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ventasTableAdapter.Transaction = CType(workTransaction, Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._ventasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ventasTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ventasTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    ' UpdateInsertDelete order: modified rows go first, while allAddedRows is
                    ' still empty, so no filtering happens; new rows are inserted afterwards.
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    ' Default order: new rows are inserted first and recorded, so the following
                    ' update pass can skip them through GetRealUpdatedRows.
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                ' Deletes always come last, after both inserts and updates, and walk the tables
                ' from child to parent.
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit()
                ' After commit, each inserted row is accepted and becomes Unchanged, since the
                ' adapters did not accept it while writing.
                For Each row As Global.System.Data.DataRow In allAddedRows.ToArray()
                    row.AcceptChanges()
                Next
                ' Accepting modified rows makes them Unchanged; accepting deleted rows removes
                ' them from their tables.
                For Each row As Global.System.Data.DataRow In allChangedRows.ToArray()
                    row.AcceptChanges()
                Next
            Catch ex As Global.System.Exception
                ' Any exception from a rebinding step, an adapter write or the commit undoes every
                ' database write made by this call.
                workTransaction.Rollback()
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    ' The backup was made earlier whenever this flag was on, so it must exist
                    ' here.
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    ' The DataSet is emptied and refilled from the copy, which undoes whatever the
                    ' adapters changed in memory and brings back every row with its earlier state.
                    dataSet.Clear()
                    dataSet.Merge(backupDataSet)
                Else
                    ' Without a backup, only inserted rows are reset; modified and deleted rows
                    ' still carry their pending changes because acceptance was switched off during
                    ' the writes.
                    For Each row As Global.System.Data.DataRow In allAddedRows.ToArray()
                        ' SetAdded only works on a row in the Unchanged state, so the row is
                        ' accepted first and then marked Added again, ready to be inserted by a
                        ' later UpdateAll.
                        row.AcceptChanges()
                        row.SetAdded()
                    Next
                End If
                ' The exception is passed on to the caller after the database and the DataSet are
                ' back in their earlier state.
                Throw ex
            Finally
                ' Closes the connection only when this call opened it, whether the update
                ' succeeded or failed.
                If workConnOpened Then
                    workConnection.Close()
                End If
                ' Each adapter gets back the connection it had before the call, and its
                ' transaction is cleared so later calls on the adapter do not use the finished
                ' transaction.
                If (Not (Me._categoriasTableAdapter) Is Nothing) Then
                    Me._categoriasTableAdapter.Connection = CType(revertConnections(Me._categoriasTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._categoriasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cientesTableAdapter) Is Nothing) Then
                    Me._cientesTableAdapter.Connection = CType(revertConnections(Me._cientesTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._cientesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._concursoAvesTableAdapter) Is Nothing) Then
                    Me._concursoAvesTableAdapter.Connection = CType(revertConnections(Me._concursoAvesTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._concursoAvesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._concursosTableAdapter) Is Nothing) Then
                    Me._concursosTableAdapter.Connection = CType(revertConnections(Me._concursosTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._concursosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._criadoresTableAdapter) Is Nothing) Then
                    Me._criadoresTableAdapter.Connection = CType(revertConnections(Me._criadoresTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._criadoresTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._criasTableAdapter) Is Nothing) Then
                    Me._criasTableAdapter.Connection = CType(revertConnections(Me._criasTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._criasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._especiesTableAdapter) Is Nothing) Then
                    Me._especiesTableAdapter.Connection = CType(revertConnections(Me._especiesTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._especiesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._gastosTableAdapter) Is Nothing) Then
                    Me._gastosTableAdapter.Connection = CType(revertConnections(Me._gastosTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._gastosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._logotipoTableAdapter) Is Nothing) Then
                    Me._logotipoTableAdapter.Connection = CType(revertConnections(Me._logotipoTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._logotipoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nodrizasTableAdapter) Is Nothing) Then
                    Me._nodrizasTableAdapter.Connection = CType(revertConnections(Me._nodrizasTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._nodrizasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nuevaTableAdapter) Is Nothing) Then
                    Me._nuevaTableAdapter.Connection = CType(revertConnections(Me._nuevaTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._nuevaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pajarosTableAdapter) Is Nothing) Then
                    Me._pajarosTableAdapter.Connection = CType(revertConnections(Me._pajarosTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._pajarosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._parejasTableAdapter) Is Nothing) Then
                    Me._parejasTableAdapter.Connection = CType(revertConnections(Me._parejasTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._parejasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._puestasTableAdapter) Is Nothing) Then
                    Me._puestasTableAdapter.Connection = CType(revertConnections(Me._puestasTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._puestasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sbcategoriaTableAdapter) Is Nothing) Then
                    Me._sbcategoriaTableAdapter.Connection = CType(revertConnections(Me._sbcategoriaTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._sbcategoriaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._temporadaTableAdapter) Is Nothing) Then
                    Me._temporadaTableAdapter.Connection = CType(revertConnections(Me._temporadaTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._temporadaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tratamientosTableAdapter) Is Nothing) Then
                    Me._tratamientosTableAdapter.Connection = CType(revertConnections(Me._tratamientosTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tratamientosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._variedadesTableAdapter) Is Nothing) Then
                    Me._variedadesTableAdapter.Connection = CType(revertConnections(Me._variedadesTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._variedadesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ventasTableAdapter) Is Nothing) Then
                    Me._ventasTableAdapter.Connection = CType(revertConnections(Me._ventasTableAdapter), Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ventasTableAdapter.Transaction = Nothing
                End If
                ' Only the adapters this call changed are switched back on, so each adapter leaves
                ' with the AcceptChangesDuringUpdate value it came in with.
                For Each adapter As Global.System.Data.Common.DataAdapter In adaptersWithAcceptChangesDuringUpdate
                    adapter.AcceptChangesDuringUpdate = True
                Next
            End Try
            ' The total is only returned after a successful commit; on failure the exception is
            ' thrown instead.
            Return result
        End Function

        ' Update Order Option
        Public Enum UpdateOrderOption
            ''' <summary>
            ''' Insert first, then update; the update pass skips rows just inserted. Being zero,
            ''' this is also the default value.
            ''' </summary>
            InsertUpdateDelete = 0
            ''' <summary>
            ''' Update first, then insert; the filter for inserted rows has nothing to remove in
            ''' this order.
            ''' </summary>
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
