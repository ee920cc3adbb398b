' Handlers on the main form: a sale command that copies the selected PajarosDataGridView rows into
' the Ventas table and can then delete them, plus menu, navigation and sound handlers. The sale
' command works in stages. It checks its inputs, works out one price into the shared field total,
' marks the chosen rows by colouring their second cell blue, and walks the records once to copy
' them. It then saves Ventas, refreshes the gastos form's copy, optionally removes the blue rows,
' and saves Pajaros. The print-option menu handlers store each column choice in the registry
' through SaveSetting under MyApp/FormSettings as "True" or "False".
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports SkinSoft.VistaStylekit
Imports System.Management
Imports System.Net.Mail
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Win32
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripMenuItem45_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ToolStripMenuItem47_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripTextBox16_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ToolStripMenuItem46_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Each keystroke writes the whole current text to the registry key ventaclientex, and On Error
    ''' Resume Next skips a failed write. Button22_Click copies this same text box into Cells(3) of
    ''' every sale row it creates.
    ''' </summary>
    Private Sub TextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.TextChanged
        On Error Resume Next

        Call SaveSetting("MyApp", "FormSettings", "ventaclientex", TextBox26.Text)
    End Sub

    ''' <summary>
    ''' Emptying TextBox25 does not leave sales without a date, because Button22_Click puts today's
    ''' date back into an empty TextBox25 before it writes any row.
    ''' </summary>
    Private Sub Label53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label53.Click
        On Error Resume Next

        TextBox25.Text = ""
    End Sub

    ''' <summary>
    ''' Registers the selected rabbits as sold. Guards come first: empty grid, unsaved changes, then
    ''' user confirmation. It fixes one price, marks the selected rows blue, and walks every record
    ''' from the first, adding one Ventas row per blue row. Ventas is saved and reloaded, and the
    ''' gastos form's Ventas copy is refreshed. If CheckBox2 is checked, the blue rows are removed
    ''' and Pajaros is saved and reloaded. Any exception jumps to the Catch, but Update calls that
    ''' already ran are not undone.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click

        ' The date fill runs before the empty-grid test, so the box is filled even when the
        ' command then stops. Today becomes text through the implicit Date-to-String conversion,
        ' which uses the current culture's short date.
        If TextBox25.Text.ToString = "" Then
            TextBox25.Text = Today
        End If

        ' This exit comes before the wait cursor is set, so it needs no cursor reset.
        If PajarosDataGridView.RowCount = 0 Then
            MsgBox("No hay registros para ejecutar el comando", 64, "CuniCria")
            Exit Sub
        End If

        Try
            Dim i As Integer
            Dim seleccionados As Integer
            Dim m As Double
            Dim n As Integer
            Dim importe As Double

            Cursor = Cursors.WaitCursor
            ' Pending edits are detected only by this exact status text. The cursor is reset by
            ' hand on this exit and the next one because the Catch block runs only for exceptions.
            If ToolStripStatusLabel5.Text = "Hay cambios sin guardar" Then
                MsgBox("Guardar o cancelar los cambios realizados antes de ejecutar este comando", 64, "CuniCria")
                Cursor = Cursors.Default
                Exit Sub
            End If

            ' vbYesNo + vbInformation shows Yes/No buttons with an information icon. Only an
            ' explicit No stops the command.
            If MsgBox(" PRECAUCIÓN, Se van a registrar como vendidos los conejos seleccionados y serán eliminados del registro del criadero ¿Deseas continuar? ", vbYesNo + vbInformation, "Baja de conejos") = vbNo Then
                Cursor = Cursors.Default
                Exit Sub
            End If

            ' The count and prices are taken again from the rows selected now, not left from the
            ' last price or tax change.
            TextBox23_TextChanged(sender, e)
            'Separar importe

            If CheckBox19.Checked = True Then
                'Kilos aqui
                m = Val(TextBox24.Text)
                ' n is an Integer, so the Double from Val is rounded to a whole number here. Val
                ' reads only the leading number, so empty or non-numeric text gives 0.
                n = Val(TextBox23.Text)

                ' TextBox23 acts as a percentage added on top of TextBox24. For m = 20 and n = 10,
                ' importe = 20 * 10 / 100 = 2 and total = 20 + 2 = 22. With n = 0, total equals m.
                importe = (m * n / 100)
                total = m + importe
                'Kilos aqui
            Else
                ' Without CheckBox19 the price is the form's totalporave value, used as it stands.
                ' It is not computed in this method.
                total = totalporave
            End If

            Cursor = Cursors.WaitCursor
            ' This count (refreshed from the selection above) is what ends the walk early. Text
            ' that is not a whole number throws here and lands in the Catch before anything is
            ' written. A count higher than the real selection just lets the walk run to the end.
            seleccionados = Me.TextBox9.Text
            ' i counts the sale rows actually created. It is compared with seleccionados so the
            ' walk can stop once every selected row has been copied.
            i = 0
            'Seleccionar los que vamos a borrar
            'Ponemos los seleccionados en Blue
            For Each r As DataGridViewRow In PajarosDataGridView.Rows
                ' The later walks move the current record through PajarosBindingSource and test
                ' the blue colour instead of r.Selected. Clearing stale blue from unselected rows
                ' keeps rows marked in an earlier run from being sold or deleted again.
                If r.Selected = True Then
                    r.Cells(1).Style.BackColor = Color.Blue
                ElseIf r.Cells(1).Style.BackColor = Color.Blue Then
                    r.Cells(1).Style.BackColor = Color.Empty
                End If
            Next

            ' The walk moves the binding source rather than indexing rows. The field text boxes
            ' read below are taken while each record is current, so the code relies on them
            ' showing the current Pajaros record.
            PajarosBindingSource.MoveFirst()
            Dim r3 As Integer
            ' The loop runs RowCount times and calls MoveNext once per pass, so each record is
            ' visited once. A MoveNext at the last record stays there, which only matters if the
            ' loop has not already exited.
            For r3 = 0 To PajarosDataGridView.RowCount - 1
                ' Rows without the blue mark are passed over, and only MoveNext below runs for
                ' them.
                If Not PajarosDataGridView.CurrentRow.Cells(1).Style.BackColor = Color.Blue Then
                ElseIf PajarosDataGridView.CurrentRow.Cells(1).Style.BackColor = Color.Blue Then
                    ' AddNew makes the new Ventas row current. The following writes go to
                    ' VentasDataGridView.CurrentRow, so they rely on that grid showing
                    ' VentasBindingSource.
                    VentasBindingSource.AddNew()
                    ' Cells(2) is left empty if the date box is empty. Because of the fill at the
                    ' top of the method, that box normally holds at least today's date.
                    If TextBox25.Text.ToString <> "" Then
                        VentasDataGridView.CurrentRow.Cells(2).Value = TextBox25.Text.ToString
                    End If

                    If FechaNacimientoTextBox.Text.ToString <> "" Then
                        VentasDataGridView.CurrentRow.Cells(15).Value = FechaNacimientoTextBox.Text.ToString
                    End If

                    ' Values are placed by column position. Reordering or inserting columns in
                    ' VentasDataGridView would move every value to a different field.
                    VentasDataGridView.CurrentRow.Cells(1).Value = CriadorTextBox.Text
                    VentasDataGridView.CurrentRow.Cells(3).Value = TextBox26.Text
                    VentasDataGridView.CurrentRow.Cells(4).Value = VariedadTextBox.Text
                    VentasDataGridView.CurrentRow.Cells(5).Value = AnillaTextBox.Text
                    VentasDataGridView.CurrentRow.Cells(6).Value = AñoTextBox.Text
                    VentasDataGridView.CurrentRow.Cells(7).Value = SexoTextBox.Text
                    ' Every row sold in one run gets the same total, worked out once before the
                    ' walk, not a price per rabbit.
                    VentasDataGridView.CurrentRow.Cells(8).Value = total
                    VentasDataGridView.CurrentRow.Cells(9).Value = NotaTextBox.Text
                    VentasDataGridView.CurrentRow.Cells(17).Value = TextBox2.Text

                    VentasDataGridView.CurrentRow.Cells(18).Value = PajaroTextBox.Text
                    VentasDataGridView.CurrentRow.Cells(19).Value = TextBox49.Text
                    VentasDataGridView.CurrentRow.Cells(20).Value = PadresTextBox.Text
                    VentasDataGridView.CurrentRow.Cells(21).Value = CantoTextBox.Text
                    i = i + 1
                End If
                ' With seleccionados = 3, the loop exits right after the third blue row is copied,
                ' without visiting later records.
                If seleccionados = i Then         'Si no hice el conteo antes, me voy y salgo.
                    Exit For
                End If
                PajarosBindingSource.MoveNext()    'Next
            Next
            ' Validate commits the focused control's edit, and EndEdit commits the last added row
            ' to the table. Without EndEdit, the last sale row could be missing from the Update.
            ' Fill then reloads the table from the database.
            Me.Validate()


            VentasBindingSource.EndEdit()
            Me.VentasTableAdapter.Update(Me.AviCDatosDataSet.Ventas)
            Me.VentasTableAdapter.Fill(Me.AviCDatosDataSet.Ventas)

            ' The gastos form holds its own AviCDatosDataSet. Its Ventas table is filled first so
            ' the rows just saved show up there, and the following Update and Fill also save that
            ' form's pending Ventas edits.
            gastos.VentasTableAdapter.Fill(gastos.AviCDatosDataSet.Ventas)
            gastos.Validate()
            gastos.VentasBindingSource.EndEdit()
            gastos.VentasTableAdapter.Update(gastos.AviCDatosDataSet.Ventas)
            gastos.VentasTableAdapter.Fill(gastos.AviCDatosDataSet.Ventas)


            ' With CheckBox2 unchecked, the sale rows are still saved but the rabbits stay in the
            ' register, and the Pajaros save below still runs.
            If Me.CheckBox2.Checked = True Then
                PajarosBindingSource.MoveFirst()
                ' After RemoveCurrent, the position points to the row that followed, so
                ' MovePrevious steps back and the next pass re-checks a row already known not to
                ' be blue before MoveNext. Example with A(blue), B, C(blue), D: A is removed and B
                ' is checked at position 0. C is removed and D moves to position 1. MovePrevious
                ' lands on B, then MoveNext reaches D, which is now last, so the loop ends.
                Do
                    If Me.PajarosDataGridView.CurrentRow.Index = Me.PajarosDataGridView.Rows.Count - 1 Then
                        Exit Do
                    End If
                    If PajarosDataGridView.CurrentRow.Cells(1).Style.BackColor = Color.Blue Then
                        PajarosBindingSource.RemoveCurrent()  'Borrar del registro
                        PajarosBindingSource.MovePrevious()
                    Else
                        PajarosBindingSource.MoveNext()    'Next
                    End If
                Loop
                ' The loop exits as soon as the last row is current without testing its colour, so
                ' the last row is checked and removed separately here.
                If Me.PajarosDataGridView.CurrentRow.Index = Me.PajarosDataGridView.Rows.Count - 1 Then
                    If PajarosDataGridView.CurrentRow.Cells(1).Style.BackColor = Color.Blue Then
                        PajarosBindingSource.RemoveCurrent()  'Borrar del registro
                        PajarosBindingSource.MoveNext()
                    End If
                End If
            End If

            ' The removals are committed and written to the database, and the table is reloaded.
            ' If deletion was skipped, this only saves other pending Pajaros edits and reloads.
            Me.Validate()
            PajarosBindingSource.EndEdit()

            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
            Me.PajarosTableAdapter.Fill(Me.AviCDatosDataSet.Pajaros)

            Cursor = Cursors.Default

            ' The sound file is looked up under the Resource folder next to the executable. A
            ' missing file throws and falls into the Catch after all saves have finished.
            If Me.ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
            End If

        Catch ex As Exception
            ' Description and number are joined with no separator, so the number follows the text
            ' directly. Err is filled from the caught exception, and clearing it keeps the error
            ' from reaching later Err checks in this call.
            MsgBox(Err.Description & Err.Number, 16, "CuniCria Error . . .")
            Err.Clear()
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Label48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label48.Click
    End Sub
    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
    End Sub
    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged

    End Sub

    Private Sub ToolStripMenuItem44_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem44.MouseMove
        Cursor = Cursors.Hand
    End Sub

    Private Sub TodolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TodolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Clicking an item closes the menu, so both menu levels are reopened with ShowDropDown to let
    ''' the user toggle several columns in a row. The sibling column handlers below follow the same
    ''' pattern with their own keys. The Boolean is stored as the text "True" or "False".
    ''' </summary>
    Private Sub CriadorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CriadorToolStripMenuItem.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        OpcionesParaImprimirElRegistroToolStripMenuItem.ShowDropDown()

        Call SaveSetting("MyApp", "FormSettings", "opcioncriadorx", CType(CriadorToolStripMenuItem.Checked, String))

    End Sub
    Private Sub CriadorToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CriadorToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub PájaroToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PájaroToolStripMenuItem1.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        OpcionesParaImprimirElRegistroToolStripMenuItem.ShowDropDown()

        Call SaveSetting("MyApp", "FormSettings", "opcioncpajarox", CType(PájaroToolStripMenuItem1.Checked, String))
    End Sub

    Private Sub PájaroToolStripMenuItem1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PájaroToolStripMenuItem1.MouseMove
        Cursor = Cursors.Hand
    End Sub

    Private Sub JaulaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles JaulaToolStripMenuItem.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        OpcionesParaImprimirElRegistroToolStripMenuItem.ShowDropDown()
        Call SaveSetting("MyApp", "FormSettings", "opcionjaulax", CType(JaulaToolStripMenuItem.Checked, String))
    End Sub
    Private Sub JaulaToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles JaulaToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub AnillaToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnillaToolStripMenuItem1.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        OpcionesParaImprimirElRegistroToolStripMenuItem.ShowDropDown()
        Call SaveSetting("MyApp", "FormSettings", "opcionanillax", CType(AnillaToolStripMenuItem1.Checked, String))
    End Sub
    Private Sub AnillaToolStripMenuItem1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AnillaToolStripMenuItem1.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub AñoToolStripMenuItem1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AñoToolStripMenuItem1.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub SexoToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SexoToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub SexoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SexoToolStripMenuItem.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        OpcionesParaImprimirElRegistroToolStripMenuItem.ShowDropDown()
        Call SaveSetting("MyApp", "FormSettings", "opcionsexox", CType(SexoToolStripMenuItem.Checked, String))
    End Sub
    Private Sub VariedadToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VariedadToolStripMenuItem1.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        OpcionesParaImprimirElRegistroToolStripMenuItem.ShowDropDown()
        Call SaveSetting("MyApp", "FormSettings", "opcionvariedadx", CType(VariedadToolStripMenuItem1.Checked, String))
    End Sub
    Private Sub VariedadToolStripMenuItem1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VariedadToolStripMenuItem1.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub EstadoToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EstadoToolStripMenuItem1.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        OpcionesParaImprimirElRegistroToolStripMenuItem.ShowDropDown()
        Call SaveSetting("MyApp", "FormSettings", "opcionestadox", CType(EstadoToolStripMenuItem1.Checked, String))
    End Sub
    Private Sub EstadoToolStripMenuItem1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EstadoToolStripMenuItem1.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub CostoToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CostoToolStripMenuItem1.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        OpcionesParaImprimirElRegistroToolStripMenuItem.ShowDropDown()
        Call SaveSetting("MyApp", "FormSettings", "opcioncostox", CType(CostoToolStripMenuItem1.Checked, String))
    End Sub
    Private Sub CostoToolStripMenuItem1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CostoToolStripMenuItem1.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub PadresToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PadresToolStripMenuItem1.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        OpcionesParaImprimirElRegistroToolStripMenuItem.ShowDropDown()
        Call SaveSetting("MyApp", "FormSettings", "opcionpadresx", CType(PadresToolStripMenuItem1.Checked, String))
    End Sub
    Private Sub PadresToolStripMenuItem1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PadresToolStripMenuItem1.MouseMove
        Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Stores the current text of ToolStripTextBox16 as the print title under key tituloimprimex,
    ''' not a checked state.
    ''' </summary>
    Private Sub ToolStripMenuItem44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem44.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        OpcionesParaImprimirElRegistroToolStripMenuItem.ShowDropDown()
        Call SaveSetting("MyApp", "FormSettings", "tituloimprimex", CType(ToolStripTextBox16.Text, String))
    End Sub
    ''' <summary>
    ''' Setting Checked in code does not raise the items' Click events, so each item's SaveSetting
    ''' call is repeated here. Otherwise the registry would keep the old choices.
    ''' </summary>
    Private Sub TodolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TodolStripMenuItem.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        OpcionesParaImprimirElRegistroToolStripMenuItem.ShowDropDown()
        CriadorToolStripMenuItem.Checked = True
        JaulaToolStripMenuItem.Checked = True
        PájaroToolStripMenuItem1.Checked = True
        AnillaToolStripMenuItem1.Checked = True
        AñoToolStripMenuItem1.Checked = True
        SexoToolStripMenuItem.Checked = True
        VariedadToolStripMenuItem1.Checked = True
        EstadoToolStripMenuItem1.Checked = True
        CostoToolStripMenuItem1.Checked = True
        PadresToolStripMenuItem1.Checked = True
        EstadoToolStripMenuItem2.Checked = True

        Call SaveSetting("MyApp", "FormSettings", "opcioncriadorx", CType(CriadorToolStripMenuItem.Checked, String))
        Call SaveSetting("MyApp", "FormSettings", "opcioncpajarox", CType(PájaroToolStripMenuItem1.Checked, String))
        Call SaveSetting("MyApp", "FormSettings", "opcionjaulax", CType(JaulaToolStripMenuItem.Checked, String))
        Call SaveSetting("MyApp", "FormSettings", "opcionanillax", CType(AnillaToolStripMenuItem1.Checked, String))
        ' This key uses ñ (opcionañosx), and AñoToolStripMenuItem1_Click writes the same spelling.
        ' Any code that reads it back must match it exactly.
        Call SaveSetting("MyApp", "FormSettings", "opcionañosx", CType(AñoToolStripMenuItem1.Checked, String))
        Call SaveSetting("MyApp", "FormSettings", "opcionsexox", CType(SexoToolStripMenuItem.Checked, String))
        Call SaveSetting("MyApp", "FormSettings", "opcionvariedadx", CType(VariedadToolStripMenuItem1.Checked, String))
        Call SaveSetting("MyApp", "FormSettings", "opcionestadox", CType(EstadoToolStripMenuItem1.Checked, String))
        Call SaveSetting("MyApp", "FormSettings", "opcioncostox", CType(CostoToolStripMenuItem1.Checked, String))
        Call SaveSetting("MyApp", "FormSettings", "opcionpadresx", CType(PadresToolStripMenuItem1.Checked, String))
        ' EstadoToolStripMenuItem2 writes the same key, opcionestadox, as
        ' EstadoToolStripMenuItem1, so the last save wins. Here both values are True.
        Call SaveSetting("MyApp", "FormSettings", "opcionestadox", CType(EstadoToolStripMenuItem2.Checked, String))

    End Sub
    Private Sub AñoToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AñoToolStripMenuItem1.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        OpcionesParaImprimirElRegistroToolStripMenuItem.ShowDropDown()
        Call SaveSetting("MyApp", "FormSettings", "opcionañosx", CType(AñoToolStripMenuItem1.Checked, String))
    End Sub
    ''' <summary>
    ''' This item shares the opcionestadox key with EstadoToolStripMenuItem1, so a click here
    ''' overwrites that item's stored choice.
    ''' </summary>
    Private Sub EstadoToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EstadoToolStripMenuItem2.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        OpcionesParaImprimirElRegistroToolStripMenuItem.ShowDropDown()
        Call SaveSetting("MyApp", "FormSettings", "opcionestadox", CType(EstadoToolStripMenuItem2.Checked, String))
    End Sub
    Private Sub EstadoToolStripMenuItem2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EstadoToolStripMenuItem2.MouseMove
        Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' The skin items only set the hand cursor here. This cursor property belongs to the form, not
    ''' the menu item.
    ''' </summary>
    Private Sub SinSkinToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SinSkinToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub XPAzulToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles XPAzulToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub XPToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles XPToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub XPOlivaToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles XPOlivaToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub XPROYALEToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles XPROYALEToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub OfficeAzulToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OfficeAzulToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub OfficeNegroToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OfficeNegroToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub OfficeSilverToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OfficeSilverToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub VistaAzulToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VistaAzulToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub VistaNegroToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VistaNegroToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub VistaSilverToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VistaSilverToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub AeroAzulToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AeroAzulToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub AeroNegroToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AeroNegroToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub AeroSilverToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AeroSilverToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub MacOSXLeopardToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MacOSXLeopardToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub MacOSXiTunesToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MacOSXiTunesToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub
    Private Sub MacOSXBrushedToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MacOSXBrushedToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Each navigation item only switches the visible page of TabControl1 or TabControl2. Data and
    ''' bindings are left unchanged.
    ''' </summary>
    Private Sub ToolStripMenuItem56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem56.Click
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub CantoÓVideoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CantoÓVideoToolStripMenuItem.Click
        TabControl1.SelectedTab = TabPage2
    End Sub

    Private Sub ToolStripMenuItem46_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem46.Click
        TabControl2.SelectedTab = TabPage16
    End Sub

    Private Sub AviarioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AviarioToolStripMenuItem.Click
        TabControl2.SelectedTab = TabPage18
    End Sub

    Private Sub TrataminetoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrataminetoToolStripMenuItem.Click
        TabControl2.SelectedTab = TabPage15
    End Sub

    Private Sub ToolStripMenuItem57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem57.Click
        TabControl2.SelectedTab = TabPage14
    End Sub

    Private Sub ToolStripMenuItem47_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem47.Click
        TabControl2.SelectedTab = TabPage17
    End Sub

    Private Sub PadresToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PadresToolStripMenuItem2.Click
        TabControl2.SelectedTab = TabPage19
    End Sub

    Private Sub ImprimirFichaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirFichaToolStripMenuItem.Click
        TabControl2.SelectedTab = TabPage20
    End Sub

    Private Sub ToolStripMenuItem56_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem56.MouseMove
        Cursor = Cursors.Hand
    End Sub

    Private Sub CantoÓVideoToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CantoÓVideoToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem46_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem46.MouseMove
        Cursor = Cursors.Hand
    End Sub

    Private Sub AviarioToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AviarioToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub

    Private Sub TrataminetoToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrataminetoToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem57_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem57.MouseMove
        Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem47_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem47.MouseMove
        Cursor = Cursors.Hand
    End Sub

    Private Sub PadresToolStripMenuItem2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PadresToolStripMenuItem2.MouseMove
        Cursor = Cursors.Hand
    End Sub

    Private Sub ImprimirFichaToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ImprimirFichaToolStripMenuItem.MouseMove
        Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Show is called on the form's default instance and BringToFront raises it, so a form that is
    ''' already open is brought forward rather than opened a second time.
    ''' </summary>
    Private Sub ToolStripButton32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton32.Click
        Licencia.Show()
        Licencia.BringToFront()
    End Sub

    Private Sub ToolStripMenuItem48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem48.Click
        parejas.Show()
        parejas.BringToFront()
    End Sub

    Private Sub CopiaDeSeguridadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiaDeSeguridadToolStripMenuItem.Click
        frmCopy.Show()
        frmCopy.BringToFront()
    End Sub

    Private Sub ToolStripMenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem49.Click
        gastos.Show()
        gastos.BringToFront()

    End Sub


    ''' <summary>
    ''' With an empty grid the click does nothing. Otherwise TextBox1 on DialogoParejas is set to
    ''' "1" before Show, so the dialog already holds that value when it appears.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If PajarosDataGridView.RowCount = 0 Then
            Exit Sub
        Else
            DialogoParejas.TextBox1.Text = "1"
            DialogoParejas.Show()
            DialogoParejas.BringToFront()
        End If
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' MouseDown below does the navigation, and Click follows it and only plays the sound. On Error
    ''' Resume Next lets a missing sound file pass silently.
    ''' </summary>
    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        If ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\" & "retroceso.wav", AudioPlayMode.Background)
        End If

    End Sub

    ''' <summary>
    ''' Navigation happens on mouse press, before Click. With Lgenecarpeta checked, it moves to the
    ''' first record and returns without touching any picture bindings.
    ''' </summary>
    Private Sub ToolStripButton10_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton10.MouseDown
        Try
            If Me.Lgenecarpeta.Checked = True Then
                PajarosBindingSource.MoveFirst()
                Exit Sub
            End If
            ' SelectedIndex is compared with the string "0" through implicit conversion. The
            ' picture's bindings are removed before the move, so from then on it no longer follows
            ' the current record through them.
            If TabControl2.SelectedIndex = "0" AndAlso Me.ToolStripMenuItem2.Checked = True Then
                fotoAve.DataBindings.Clear()
            End If
            If TabControl2.SelectedIndex = "6" Then
                PictureBox3.DataBindings.Clear()
            End If
            PajarosBindingSource.MoveFirst()
        Catch ex As Exception
            ' Any error from clearing bindings or moving is discarded. The click still fires
            ' afterwards and may play its sound.
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as ToolStripButton10_Click. Only the sound is played, and errors from playing
    ''' it are skipped.
    ''' </summary>
    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        If ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\" & "Operadores.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        If ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\" & "Operadores.wav", AudioPlayMode.Background)
        End If
    End Sub
End Class
