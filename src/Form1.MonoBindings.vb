Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A picture bound to an image column. For a NULL value Mono's Binding fails to convert DBNull to
    ''' an Image (where Windows Forms shows no picture); this one shows no picture then.
    ''' </summary>
    Private Class ImagenBinding
        Inherits Binding

        Public Sub New(ByVal dataSource As Object, ByVal dataMember As String)
            MyBase.New("Image", dataSource, dataMember, True)
            FormattingEnabled = True
        End Sub

        Protected Overrides Sub OnBindingComplete(ByVal e As BindingCompleteEventArgs)
            If e.Exception IsNot Nothing AndAlso e.BindingCompleteContext = BindingCompleteContext.ControlUpdate Then CType(Control, PictureBox).Image = Nothing
            MyBase.OnBindingComplete(e)
        End Sub
    End Class

    ''' <summary>
    ''' The register's binding source, with three things Windows Forms does and Mono does not: a filter
    ''' that leaves fewer rows than the current position moves the position back into the list (under
    ''' Mono every bound box then fails to read the current row), AddNew makes the new row the current
    ''' one (under Mono the next EndEdit ends the old row's edit and the new row is dropped), and
    ''' EndEdit writes the values shown in the bound boxes (typed, or set by code) to the current row.
    ''' </summary>
    Friend Class RegistroBindingSource
        Inherits BindingSource

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub

        Public Shadows Property Filter() As String
            Get
                Return MyBase.Filter
            End Get
            Set(ByVal value As String)
                Dim p As Integer = Position
                Position = 0
                MyBase.Filter = value
                If Count > 0 Then Position = Math.Min(p, Count - 1)
            End Set
        End Property

        Public Shadows Function AddNew() As Object
            Dim item As Object = MyBase.AddNew()
            Position = IndexOf(item)
            Return item
        End Function

        Public Shadows Sub EndEdit()
            Dim row As DataRowView = TryCast(Current, DataRowView)
            If row IsNot Nothing Then
                ' A box still showing the saved value is left alone (the grid may have changed that value).
                ' All boxes are compared before any is written: Mono does not refresh a second box bound to
                ' the same field (Padres) after the first one's write, which the stale box would undo.
                Dim version As DataRowVersion = If(row.Row.HasVersion(DataRowVersion.Original), DataRowVersion.Original, DataRowVersion.Default)
                Dim changed As New List(Of Binding)
                For Each b As Binding In CurrencyManager.Bindings
                    Dim shown As Object = System.ComponentModel.TypeDescriptor.GetProperties(b.Control).Find(b.PropertyName, True).GetValue(b.Control)
                    If Not (TypeOf shown Is String AndAlso CStr(shown) = Convert.ToString(row.Row(b.BindingMemberInfo.BindingField, version))) Then changed.Add(b)
                Next
                For Each b As Binding In changed
                    Try
                        b.WriteValue()
                    Catch ex As Exception
                        ' A value that does not convert to the column's type is left out, as Windows Forms does.
                    End Try
                Next
            End If
            MyBase.EndEdit()
        End Sub
    End Class

    ''' <summary>
    ''' The sale and the baja write each new row through the hidden grids' CurrentRow. Windows Forms
    ''' makes the row that AddNew adds the grid's current row; Mono does not, so it is done here.
    ''' </summary>
    Private Sub VentasBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles VentasBindingSource.ListChanged, NodrizasBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            Dim grid As DataGridView = If(sender Is VentasBindingSource, VentasDataGridView, NodrizasDataGridView)
            If e.NewIndex < grid.RowCount Then grid.CurrentCell = grid.Rows(e.NewIndex).Cells(0)
        End If
    End Sub
End Class
