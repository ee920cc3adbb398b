Partial Public Class facturas
    Inherits System.Windows.Forms.Form

    Private WithEvents pDoc As Drawing.Printing.PrintDocument 'impresora y hoja 

    ''' <summary>
    ''' Validate commits the edit in the focused control and EndEdit pushes the current row into the
    ''' table. Only then does UpdateAll see the change.
    ''' </summary>
    Private Sub ConcursosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ConcursosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)

    End Sub


    ''' <summary>
    ''' ToolStripButton3 being enabled is taken as the sign of unsaved changes. Answering No sets
    ''' e.Cancel and keeps the form open; answering Yes lets it close without saving anything.
    ''' </summary>
    Private Sub facturasClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        'guarda los ajustes, si se ha cambiado algo y se sale sin guardar
        If ToolStripButton3.Enabled = True Then
            Select Case MessageBox.Show("Hay cambios sin guardar deseas salir de todas formas?", "CuniCria información ", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                Case Windows.Forms.DialogResult.No
                    e.Cancel = True
            End Select
        End If
    End Sub

    Private Sub facturas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ConcursoAvesTableAdapter.Fill(Me.AviCDatosDataSet.ConcursoAves)
        Me.ConcursosTableAdapter.Fill(Me.AviCDatosDataSet.Concursos)
        ConcursoAvesDataGridView.BindingContext = New BindingContext() ' lines grid bound again (Mono), as in ToolStripButton1_Click
        'This line of code loads data into the 'AviCDatosDataSet.Concursos' table. You can move, or remove it, as needed.
        'This line of code loads data into the 'AviCDatosDataSet.ConcursoAves' table. You can move, or remove it, as needed.

        'cargo pon fechas actual 
        PonerLaFech2.Checked = GetSetting("MyApp", "FormSettings", "ponefechafactura", PonerLaFech2.Checked)
        ' GetSetting returns a string that VB converts to Boolean here. The current value is
        ' passed as the default, so on first run the designer state is kept.
        AlCrearNu3.Checked = GetSetting("MyApp", "FormSettings", "ponenuevoconcep", AlCrearNu3.Checked)
        CalcularToolStripMenuItem.Checked = GetSetting("MyApp", "FormSettings", "calcuoaut2", CalcularToolStripMenuItem.Checked)
        'cargo el porcentaje
        ToolStripTextBox1.Text = GetSetting("MyApp", "FormSettings", "impuesfacturasdf", ToolStripTextBox1.Text)
        'cargo copias
        TextBox11.Text = GetSetting("MyApp", "FormSettings", "copiasimprime", TextBox11.Text)
        'cargo muestra solo coef
        MoLosCoem.Checked = GetSetting("MyApp", "FormSettings", "muestrtodosconceptos", MoLosCoem.Checked)

        'color alter
        ConcursosDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Form1.PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor

        ' Print objects are created here so they exist before any print or preview action runs.
        pDoc = New Drawing.Printing.PrintDocument
        psd = New System.Windows.Forms.PageSetupDialog
        ppd = New System.Windows.Forms.PrintPreviewDialog
        'hago el drop down de las pestañas
        Me.EdiciónToolStripMenuItem.DropDown = editfacturas
        Me.ArchivoToolStripMenuItem.DropDown = registro
        'pongo la fecha actual en los monthview
        AxMonthView1.Value = Today
        DateTimePicker3.Value = Today
        ' The end picker gets tomorrow at the current time while the start is today at midnight,
        ' so the default range covers the whole of today.
        DateTimePicker4.Value = DateAdd("d", 1, Now)
        AxMonthView2.Value = Today
        AxMonthView3.Value = Today

    End Sub

    ''' <summary>
    ''' The result is inverted: False means the key is allowed (digits 48 to 57 and backspace 8),
    ''' True means it should be rejected. And binds tighter than Or, so 8 is accepted on its own.
    ''' </summary>
    Private Function soloNumeros(ByVal KCode As Short) As Boolean
        If KCode >= 48 And KCode <= 57 Or KCode = 8 Then
            Return False
        End If
        Return True
    End Function


    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click, ActualizarToolStripMenuItem1.Click
        ConcursosBindingSource.RemoveFilter()
        ConcursosBindingSource.RemoveSort()
        ' Filter and sort are both dropped first, so the grid shows every row again in IDconcurso
        ' order.
        ConcursosBindingSource.Sort = "IDconcurso ASC"
        'los ordeno
        ConcursosDataGridView.Columns(0).DisplayIndex = 0
        ConcursosDataGridView.Columns(1).DisplayIndex = 1
        ConcursosDataGridView.Columns(2).DisplayIndex = 2
        ConcursosDataGridView.Columns(3).DisplayIndex = 3
        ConcursosDataGridView.Columns(4).DisplayIndex = 4
        'les pongo el ancho
        ConcursosDataGridView.Columns(0).Width = Me.Width / 18
        ConcursosDataGridView.Columns(1).Width = Me.Width / 15
        ConcursosDataGridView.Columns(2).Width = Me.Width / 4.5
        ConcursosDataGridView.Columns(3).Width = Me.Width / 13


        'codigo de concurso 
        ConcursoAvesDataGridView.Columns(0).Width = Me.Width / 25
        'nombre concurso 
        ConcursoAvesDataGridView.Columns(1).Width = Me.Width / 3
        'cantidad 
        ConcursoAvesDataGridView.Columns(2).Width = Me.Width / 17
    End Sub

    Private Sub facturas_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        'hago que siempre estén las mismas copias por defecto 
        ToolStripTextBox5.Text = TextBox11.Text
        ' Done in Shown rather than Load so Me.Width is the size the window actually opened with.
        ConcursosDataGridView.Columns(0).Width = Me.Width / 18
        ConcursosDataGridView.Columns(1).Width = Me.Width / 15
        ConcursosDataGridView.Columns(2).Width = Me.Width / 4.5
        ConcursosDataGridView.Columns(3).Width = Me.Width / 13
        'codigo de concurso 
        ConcursoAvesDataGridView.Columns(0).Width = Me.Width / 25
        'nombre concurso 
        ConcursoAvesDataGridView.Columns(1).Width = Me.Width / 3
        'cantidad 
        ConcursoAvesDataGridView.Columns(2).Width = Me.Width / 21
        'pongo los elementos del combo y el nombre de la empresa
        Label10.Text = Form1.Label51.Text
        ComboBox2.Items.Clear()
        ComboBox2.Items.Add("Todo")
        ComboBox2.Items.Add("Lo que va de mes")
        ComboBox2.Items.Add("Mes pasado")
        ComboBox2.Items.Add("Ultimos 3 meses")
        ComboBox2.Items.Add("Ultimos 6 meses")
        ComboBox2.Items.Add("Ultimos 9 meses")
        ComboBox2.Items.Add("Lo que va de año")
        ComboBox2.Items.Add("Año pasado")
        ComboBox2.Items.Add("2 años anteriores")
        ComboBox2.Items.Add("3 años anteriores")
    End Sub

End Class
