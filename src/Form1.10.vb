' Event handlers for one sales and printing form. A sale total is worked out from the selected
' cells of the birds grid, plus a unit price and a tax percentage, and then shown with or without
' a currency label. Buttons save the sale fields and the print options with SaveSetting. Entering
' the print tab reads those options back with GetSetting, fills two owner-drawn color pickers,
' filters the pairs list and loads the breeder data. Failures are swallowed throughout, so a bad
' value leaves the form as it was.
Imports System.Drawing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'definir variables
    ''' <summary>
    ''' Recalculates when the tax or the price box changes and when a sale is registered
    ''' (Button22); a change of the selection alone does not refresh the totals shown.
    ''' </summary>
    Private Sub TextBox23_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
        'total ventas por aves total iva y total precio ave
        'contar las selecciones
        Dim scount As Integer
        Dim sservo As Integer

        Try
            ' Only selected cells in column 1 are counted. A fully selected row therefore counts
            ' once, and cells picked in other columns count zero.
            scount = PajarosDataGridView.SelectedCells.Count
            'sol en la columna 1 estado tambien seleccionada
            If scount > 0 Then
                Dim i As Integer 'contador
                sservo = 0
                For i = 0 To scount - 1
                    If PajarosDataGridView.SelectedCells.Item(i).ColumnIndex = 1 Then
                        sservo = sservo + 1
                    End If
                Next i
            End If
            ' The count is written before any numeric conversion. If the price or tax box is empty
            ' or not a number, the count still updates, but the Catch leaves the three totals
            ' showing their previous values.
            TextBox9.Text = CStr(sservo)

            nvaes = TextBox9.Text
            impoave = TextBox24.Text
            impuesto = TextBox23.Text

            ' Example: 3 counted cells, price 10 and tax 21 give 3 × 10 = 30, then 30 × 21 / 100 =
            ' 6.3 of tax and 36.3 in all. The per-unit figure is 10 + 10 × 21 / 100 = 12.1.
            totalaves = nvaes * impoave
            totalimpu = nvaes * impoave * impuesto / 100
            total = nvaes * impoave + totalimpu
            totalporave = CDbl(TextBox24.Text) + (impoave * impuesto / 100)
            'indicar el tipo moneda facturada
            If UsuarFmoneda.Checked = True Then
                ' When the currency option is checked, the text of TextBox12 is appended after a
                ' space to each formatted amount.
                TextBox11.Text = FormatNumber(totalaves, 2) + " " + TextBox12.Text
                TextBox10.Text = FormatNumber(totalimpu, 2) + " " + TextBox12.Text
                TextBox8.Text = FormatNumber(total, 2) + " " + TextBox12.Text
            Else
                TextBox11.Text = FormatNumber(totalaves, 2)
                TextBox8.Text = FormatNumber(total, 2)
                TextBox10.Text = FormatNumber(totalimpu, 2)
            End If

        Catch ex As Exception
            Err.Clear()

        End Try
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'VALIDAR DDAROS
        If PajarosDataGridView.RowCount = 0 Then
            ' Nothing is saved when the grid is empty.
            Exit Sub
        End If

        ' SaveSetting stores each value as a string under the application's per-user settings key.
        ' These four keys hold the client, price, tax and concept fields.
        SaveSetting("MyApp", "FormSettings", "ventaclientex", TextBox26.Text)
        SaveSetting("MyApp", "FormSettings", "ventavalorx", TextBox24.Text)
        SaveSetting("MyApp", "FormSettings", "ventaimpuestox", TextBox23.Text)
        SaveSetting("MyApp", "FormSettings", "concetprecibox", TextBox27.Text)
        If ActivaSonido.Checked = True Then
            Try
                ' The sound plays in the background so the click returns at once. A missing file
                ' or audio error is caught and ignored.
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        If PajarosDataGridView.RowCount = 0 Then
            Exit Sub
        End If
        '*** 1 ventas 2 recibos
        Clientes.Controlclientes.Text = "2"

        Clientes.Show() 'carga si no carga rapidamente
        Clientes.BringToFront() 'trae al frente

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim nompadr As String
        nompadr = InputBox("Si lo deseas puedes poner el nombre al tipo de impuesto", " CuniCria 1.0", "")

        ' InputBox returns an empty string both on Cancel and on an empty entry. Either case keeps
        ' the current label and saved setting.
        If nompadr = "" Then
            Exit Sub
        End If

        Label51.Text = nompadr
        SaveSetting("MyApp", "FormSettings", "impuestoventax", Label51.Text)

    End Sub
    ''' <summary>
    ''' This handler has no Handles clause and saves only the title key.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SaveSetting("MyApp", "FormSettings", "etiqetatitulox", TextBox33.Text)
        If ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub
    Private Sub Button26_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        SaveSetting("MyApp", "FormSettings", "etiqetatitulox", TextBox33.Text)
        ' Booleans are stored as their text form. TabPage20_Enter converts them back when
        ' assigning Checked.
        SaveSetting("MyApp", "FormSettings", "tituloamostrarx", CheckBox4.Checked)
        SaveSetting("MyApp", "FormSettings", "imprnombreaviariox", CheckBox1.Checked)
        SaveSetting("MyApp", "FormSettings", "imprincluirdatocriadorx", CheckBox3.Checked)
        SaveSetting("MyApp", "FormSettings", "impincluiimagex", CheckBox5.Checked)
        SaveSetting("MyApp", "FormSettings", "impmarcapapelx", CheckBox6.Checked)

        ' The two radio buttons are stored under separate keys, so both states are restored
        ' independently.
        SaveSetting("MyApp", "FormSettings", "impcondatosx", RadioButton12.Checked)

        SaveSetting("MyApp", "FormSettings", "impsindatosx", RadioButton11.Checked)


        If ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub
    Private Sub TabPage20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage20.Click

    End Sub
    Private Sub TabPage20_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage20.Enter

        ' Each GetSetting passes the control's current value as the default, so a key never saved
        ' leaves that control unchanged.
        TextBox33.Text = GetSetting("MyApp", "FormSettings", "etiqetatitulox", TextBox33.Text)

        CheckBox4.Checked = GetSetting("MyApp", "FormSettings", "tituloamostrarx", CheckBox4.Checked)
        CheckBox1.Checked = GetSetting("MyApp", "FormSettings", "imprnombreaviariox", CheckBox1.Checked)
        CheckBox3.Checked = GetSetting("MyApp", "FormSettings", "imprincluirdatocriadorx", CheckBox3.Checked)
        CheckBox5.Checked = GetSetting("MyApp", "FormSettings", "impincluiimagex", CheckBox5.Checked)
        CheckBox6.Checked = GetSetting("MyApp", "FormSettings", "impmarcapapelx", CheckBox6.Checked)

        RadioButton12.Checked = GetSetting("MyApp", "FormSettings", "impcondatosx", RadioButton12.Checked)

        RadioButton11.Checked = GetSetting("MyApp", "FormSettings", "impsindatosx", RadioButton11.Checked)
        'PRIMER -------------------------------------------------
        ComboBox3.DrawMode = DrawMode.OwnerDrawFixed
        'ajustar el altura
        ComboBox3.ItemHeight = 20 '240/13 = 18.46

        'Muestra los nombres de los colores
        ComboBox3.Items.Clear()
        ' BeginUpdate and EndUpdate suspend repainting while the whole list is added.
        ComboBox3.BeginUpdate()

        Dim p As System.Reflection.PropertyInfo
        ' Every public static property of Color is listed by name, and each name is later passed
        ' to Color.FromName by the DrawItem handlers.
        For Each p In GetType(Color).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.Public)
            ComboBox3.Items.Add(p.Name)
        Next p

        ComboBox3.EndUpdate()
        'SEGUNDO ------------------------------------------------
        ComboBox2.DrawMode = DrawMode.OwnerDrawFixed
        'ajustar el altura
        ComboBox2.ItemHeight = 20 '240/13 = 18.46

        'Muestra los nombres de los colores
        ComboBox2.Items.Clear()
        ComboBox2.BeginUpdate()

        Dim c As System.Reflection.PropertyInfo
        For Each c In GetType(Color).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.Public)
            ComboBox2.Items.Add(c.Name)
        Next c

        ComboBox2.EndUpdate()
        '-------------------------------------------------
        On Error Resume Next
        Me.ParejasTableAdapter.Fill(Me.AviCDatosDataSet.Parejas)
        If PadresTextBox.Text = "" Then
            On Error Resume Next
            ' With no parent name, the filter uses a fixed prefix pattern instead of an empty one.
            Me.ParejasBindingSource.Filter = "Pareja LIKE '" + "  %'"
        Else
            On Error Resume Next
            ' Single quotes are doubled so a name containing an apostrophe stays valid inside the
            ' LIKE literal. For example, a'b becomes 'a''b%'.
            Me.ParejasBindingSource.Filter = "Pareja LIKE '" + PadresTextBox.Text.Replace("'", "''") + "%'"
        End If
        TabPage20.Refresh()

        ' Breeder data is loaded last, after the settings, pickers and pair list are ready.
        LeerDatosDelCriador()

    End Sub
    Private Sub ComboBox3_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox3.DrawItem
        Dim rc As Rectangle = e.Bounds
        ' The background is filled before the index check, so the edit area is cleared even when
        ' no item is drawn (Index -1).
        If (e.State And DrawItemState.Selected) <> 0 Then
            'interseccion rectangul y objeto
            e.Graphics.FillRectangle(SystemBrushes.Highlight, rc)
        Else
            e.Graphics.FillRectangle(Brushes.White, rc)
        End If
        If e.Index < 0 Then
            Exit Sub
        End If

        '---dibujar con un color cuadrado a la izq,su nombre
        ' obtiene el elemento de color  para dibujar
        Dim colorName As String = CType(Me.ComboBox3.Items(e.Index), String)
        ' The brush color comes from the item's own text, so each row previews the color it names.
        Dim b As New SolidBrush(System.Drawing.Color.FromName(colorName))

        ' Shrinking by 5 horizontally and 2 vertically turns a 20-pixel row into a 30 × 16 swatch.
        rc.Inflate(-5, -2)
        e.Graphics.FillRectangle(b, New Rectangle(rc.X, rc.Y, 30, rc.Height))
        'dibujar borde
        e.Graphics.DrawRectangle(System.Drawing.Pens.Black, New Rectangle(rc.X, rc.Y, 30, rc.Height))

        If (e.State And DrawItemState.Selected) <> 0 Then
            ' The text starts 4 pixels right of the 30-pixel swatch. It is white on the highlight
            ' and black otherwise.
            e.Graphics.DrawString(colorName, e.Font, Brushes.White, rc.X + 34, rc.Y + 2)
        Else
            e.Graphics.DrawString(colorName, e.Font, Brushes.Black, rc.X + 34, rc.Y + 2)
        End If

    End Sub
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        On Error Resume Next
        ' The chosen name recolors Label56. Any conversion error is ignored and the label keeps
        ' its previous color.
        Label56.BackColor = System.Drawing.Color.FromName(CStr(ComboBox3.SelectedItem))

    End Sub
    Private Sub ComboBox2_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox2.DrawItem
        Dim rc As Rectangle = e.Bounds
        If (e.State And DrawItemState.Selected) <> 0 Then
            'interseccion rectangul y objeto
            e.Graphics.FillRectangle(SystemBrushes.Highlight, rc)
        Else
            e.Graphics.FillRectangle(Brushes.White, rc)
        End If
        If e.Index < 0 Then
            Exit Sub
        End If

        '---dibujar con un color cuadrado a la izq,su nombre
        ' obtiene el elemento de color  para dibujar
        Dim colorName As String = CType(Me.ComboBox2.Items(e.Index), String)
        ' ComboBox2 repeats the ComboBox3 drawing with its own items.
        Dim b As New SolidBrush(System.Drawing.Color.FromName(colorName))

        rc.Inflate(-5, -2)
        e.Graphics.FillRectangle(b, New Rectangle(rc.X, rc.Y, 30, rc.Height))
        'dibujar borde
        e.Graphics.DrawRectangle(System.Drawing.Pens.Black, New Rectangle(rc.X, rc.Y, 30, rc.Height))

        If (e.State And DrawItemState.Selected) <> 0 Then
            e.Graphics.DrawString(colorName, e.Font, Brushes.White, rc.X + 34, rc.Y + 2)
        Else
            e.Graphics.DrawString(colorName, e.Font, Brushes.Black, rc.X + 34, rc.Y + 2)
        End If
    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        On Error Resume Next
        ' The second picker recolors Label55 the same way, with errors likewise ignored.
        Label55.BackColor = System.Drawing.Color.FromName(CStr(ComboBox2.SelectedItem))
    End Sub
End Class
