' Handles a group of the main form's events: printing a transfer-of-ownership document, toggling a
' logo image and a hidden tab, marking records of the Pajaros table, clearing parent-year fields
' and opening helper forms. The print path starts at Button46, which fills the record text boxes
' from the current Pajaros row. Button40 then opens a preview that raises pDoc8_PrintPage, which
' reads those text boxes, so Button46 must run first or the record fields print empty or stale.
' Several handlers save edits with the same Validate, EndEdit, Update sequence. Settings persist
' through SaveSetting under the MyApp application name.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text

Partial Public Class Form1
   Inherits System.Windows.Forms.Form

#Region "Variables Generales "
#End Region


   ''' <summary>
   ''' Copies the current Pajaros record into the record text boxes used by the printed document,
   ''' and sets the identification quantity to 1.
   ''' </summary>
   Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click


       Try

           TextBox60.Text = "1"

           ' Adding a binding fills the box at once from the current item of PajarosBindingSource,
           ' so each box picks up that row's value.
           TextBox57.DataBindings.Add(New System.Windows.Forms.Binding("Text", PajarosBindingSource, "Variedad", True)) 'agregando binding porque no toma todos los campos en codigo
           TextBox59.DataBindings.Add(New System.Windows.Forms.Binding("Text", PajarosBindingSource, "Sexo", True)) 'nombre campo, mombre ds, 
           TextBox56.DataBindings.Add(New System.Windows.Forms.Binding("Text", PajarosBindingSource, "Pajaro", True))
           TextBox58.DataBindings.Add(New System.Windows.Forms.Binding("Text", PajarosBindingSource, "FechaNacimiento", True))


           ' Removing the bindings keeps the copied text but detaches the boxes, so later
           ' navigation or typing does not touch the bound row. Calling the handler again repeats
           ' the copy for whatever row is then current.
           TextBox57.DataBindings.Clear()
           TextBox59.DataBindings.Clear()
           TextBox56.DataBindings.Clear()
           TextBox58.DataBindings.Clear()


       Catch ex As Exception
           ' Any failure is discarded silently, leaving the boxes with whatever they held before.
           Err.Clear()

       End Try
   End Sub

 

   ''' <summary>
   ''' Sets up the preview dialog for pDoc8 and opens it modally. Showing it renders the document,
   ''' which runs pDoc8_PrintPage.
   ''' </summary>
   Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click

       ppd8.Document = pDoc8
       ppd8.WindowState = FormWindowState.Maximized
       ppd8.PrintPreviewControl.Zoom = 0.85
       ppd8.Icon = Me.Icon
       ppd8.Text = "CuniCria documento de seción"
       ' Asks for one copy; as the existing note says, some printers limit this setting.
       pDoc8.PrinterSettings.Copies = 1 'depende de la impresora pueden tener limitaciones
       ppd8.ShowDialog()
   End Sub

   ''' <summary>
   ''' Draws the whole transfer document on a single page, because HasMorePages is never set.
   ''' Coordinates are in the printer's default hundredths of an inch, so labels sit at x=100 (1
   ''' inch) and value boxes at x=300 (3 inches).
   ''' </summary>
   Private Sub pDoc8_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pDoc8.PrintPage
       Try

           Dim StrFmt As New StringFormat()
           Dim strfmt2 As New StringFormat()
           Dim strfmt3 As New StringFormat()
           StrFmt.LineAlignment = StringAlignment.Near
           StrFmt.Alignment = StringAlignment.Near
           strfmt2.LineAlignment = StringAlignment.Far
           strfmt2.Alignment = StringAlignment.Far
           strfmt3.LineAlignment = StringAlignment.Center
           strfmt3.Alignment = StringAlignment.Center
           Dim fuente As New StringFormat
           fuente.Alignment = StringAlignment.Center

           Dim horiGradProgress As Rectangle
           Dim horiGradProgresstext As Rectangle

           Dim horiGradDx As Rectangle
           Dim horiGradDxtext As Rectangle

           Dim Midguio As Rectangle

           Dim pen202 As New Pen(Color.Black, 0.5)
           Dim negro As New SolidBrush(Color.Black)


           Dim fechamostrar As String

           Dim negro1 As New Pen(Color.Black, 2)
           Dim azul1 As New SolidBrush(Color.Blue)
           Dim rojo1 As New SolidBrush(Color.Red)

           Dim pen204 As New Pen(Color.Red, 1)
           Dim pen205 As New Pen(Color.Gainsboro, 1)
           pen204.DashStyle = Drawing2D.DashStyle.Dash
           ' The layout has three blocks: the giving owner from y=200, the record from y=440 and
           ' the receiving owner from y=720. Each field row is 30 units below the previous one.
           e.Graphics.DrawString("DOCUMENTO DE CESION", New Font("Arial", 18, FontStyle.Bold), negro, 260, 120)

           e.Graphics.DrawString("Datos del criador/Propietario que cede la propiedad:", New Font("Arial", 14, FontStyle.Bold), negro, 100, 200)

           e.Graphics.DrawString("Nombre y Apellidos: ", New Font("Arial", 12, FontStyle.Bold), negro, 100, 280)
           e.Graphics.DrawString("Nif:", New Font("Arial", 12, FontStyle.Bold), negro, 100, 310)
           e.Graphics.DrawString("Domicilio completo: ", New Font("Arial", 12, FontStyle.Bold), negro, 100, 340)


           ' The same three rectangle variables are reassigned for each block. Long fields (name,
           ' address) are 420 wide and short ones (NIF) 120 wide, all 20 tall, which leaves a
           ' 10-unit gap between rows.
           horiGradProgress = New Rectangle(New Point(300, 280), New Size(420, 20))
           horiGradProgresstext = New Rectangle(New Point(300, 310), New Size(120, 20))
           horiGradDx = New Rectangle(New Point(300, 340), New Size(420, 20))

           e.Graphics.DrawRectangle(pen205, horiGradProgress)
           e.Graphics.DrawRectangle(pen205, horiGradProgresstext)
           e.Graphics.DrawRectangle(pen205, horiGradDx)


           ' Long text is drawn top-left in its box with StrFmt, and short codes are centred with
           ' strfmt3. Text wider than its box is clipped to the rectangle.
           e.Graphics.DrawString(TextBox45.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, horiGradProgress, StrFmt)
           e.Graphics.DrawString(TextBox46.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, horiGradProgresstext, strfmt3)
           e.Graphics.DrawString(TextBox47.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, horiGradDx, StrFmt)

           e.Graphics.DrawString("Como actual propietario del siguiente ejemplar:", New Font("Arial", 14, FontStyle.Bold), negro, 100, 440)


           ' Record block: identification, species, common name, sex and birth date at y=520 to
           ' 640, filled from TextBox60, 57, 56, 59 and 58.
           horiGradProgress = New Rectangle(New Point(300, 520), New Size(120, 20))
           horiGradProgresstext = New Rectangle(New Point(300, 550), New Size(300, 20))
           horiGradDx = New Rectangle(New Point(300, 580), New Size(300, 20))

           horiGradDxtext = New Rectangle(New Point(300, 610), New Size(120, 20))

           Midguio = New Rectangle(New Point(300, 640), New Size(120, 20))


           e.Graphics.DrawString("Identificación:", New Font("Arial", 12, FontStyle.Bold), negro, 100, 520)
           e.Graphics.DrawString("Especie: ", New Font("Arial", 12, FontStyle.Bold), negro, 100, 550)
           e.Graphics.DrawString("Nombre Común: ", New Font("Arial", 12, FontStyle.Bold), negro, 100, 580)
           e.Graphics.DrawString("Sexo", New Font("Arial", 12, FontStyle.Bold), negro, 100, 610)
           e.Graphics.DrawString("Fecha de Nacimiento", New Font("Arial", 12, FontStyle.Bold), negro, 100, 640)


           e.Graphics.DrawRectangle(pen205, horiGradProgress)
           e.Graphics.DrawRectangle(pen205, horiGradProgresstext)
           e.Graphics.DrawRectangle(pen205, horiGradDx)
           e.Graphics.DrawRectangle(pen205, horiGradDxtext)
           e.Graphics.DrawRectangle(pen205, Midguio)

           e.Graphics.DrawString(TextBox60.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, horiGradProgress, strfmt3)
           e.Graphics.DrawString(TextBox57.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, horiGradProgresstext, StrFmt)
           e.Graphics.DrawString(TextBox56.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, horiGradDx, StrFmt)
           e.Graphics.DrawString(TextBox59.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, horiGradDxtext, strfmt3)
           e.Graphics.DrawString(TextBox58.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, Midguio, strfmt3)

           e.Graphics.DrawString("Cedo la posesión de dicho ejemplar, en perfectas condiciones,", New Font("Arial", 14, FontStyle.Bold), negro, 100, 720)
           e.Graphics.DrawString("y de forma definitiva a:", New Font("Arial", 14, FontStyle.Bold), negro, 100, 740)

           e.Graphics.DrawString("Nombre y Apellidos: ", New Font("Arial", 12, FontStyle.Bold), negro, 100, 800)
           e.Graphics.DrawString("Nif:", New Font("Arial", 12, FontStyle.Bold), negro, 100, 830)
           e.Graphics.DrawString("Domicilio completo: ", New Font("Arial", 12, FontStyle.Bold), negro, 100, 860)


           horiGradProgress = New Rectangle(New Point(300, 800), New Size(420, 20))
           horiGradProgresstext = New Rectangle(New Point(300, 830), New Size(120, 20))
           horiGradDx = New Rectangle(New Point(300, 860), New Size(420, 20))

           e.Graphics.DrawRectangle(pen205, horiGradProgress)
           e.Graphics.DrawRectangle(pen205, horiGradProgresstext)
           e.Graphics.DrawRectangle(pen205, horiGradDx)


           e.Graphics.DrawString(TextBox55.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, horiGradProgress, StrFmt)
           e.Graphics.DrawString(TextBox54.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, horiGradProgresstext, strfmt3)
           e.Graphics.DrawString(TextBox53.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, horiGradDx, StrFmt)

           ' The signing date is today's date in the current culture's long date pattern.
           fechamostrar = Format(Today, "Long Date")


           e.Graphics.DrawString("Firmando el presente a " & fechamostrar, New Font("Arial", 12, FontStyle.Regular), negro, 140, 920)
           e.Graphics.DrawString("Firma del Criador", New Font("Arial", 10, FontStyle.Regular), negro, 160, 960)
           e.Graphics.DrawString("Firma del Receptor", New Font("Arial", 10, FontStyle.Regular), negro, 500, 960)


       Catch ex As Exception

           ' A drawing error shows its description followed by the error number, and the page
           ' keeps whatever was drawn before the failure.
           MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "Error . . . ")
           Err.Clear()
       End Try
   End Sub

   ''' <summary>
   ''' Toggles the preview image between the logo stored in the database and a file path. It does
   ''' nothing when there is no logo row.
   ''' </summary>
   Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click

       If LogotipoBindingSource.Count = 0 Then Exit Sub

       ' The image is cleared first so no picture from the previous mode stays on screen.
       imagimprime.Image = Nothing
       Try

           ' The imagelogo flag remembers the current mode. When it is False, the image is bound
           ' to the ImageLogo field, and the next press takes the other branch.
           If imagelogo = False Then
               imagelogo = True
               imagimprime.DataBindings.Add(New System.Windows.Forms.Binding("IMAGE", _
                LogotipoBindingSource, "ImageLogo", True))

           ElseIf imagelogo = True Then
               imagelogo = False
               ' Before loading from the path in CantoTextBox, the binding is removed so it cannot
               ' overwrite the loaded image.
               imagimprime.DataBindings.Clear()
               imagimprime.ImageLocation = CantoTextBox.Text
           End If
       Catch ex As Exception
           MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "Error . . . ")
           Err.Clear()
       End Try

   End Sub


   ''' <summary>
   ''' Shows or hides TabPage6 by attaching it to TabControl1 or detaching it, because a detached
   ''' page disappears from the tab strip.
   ''' </summary>
   Private Sub Button49_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

       If TabPage6.Parent Is Nothing Then
           TabPage6.Parent = TabControl1 'devuelve el pedazo original que borramos
       ElseIf TabPage6.Parent IsNot Nothing Then
           TabPage6.Parent = Nothing 'ocultamos la imagen
       End If
   End Sub

   ''' <summary>
   ''' Handles three Ctrl+Shift shortcuts on the menu item; each one is tested on its own. In VB, =
   ''' binds tighter than And, so each test is Control And Shift And (KeyCode = key).
   ''' </summary>
   Private Sub CuniCriaToolStripMenuItem_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CuniCriaToolStripMenuItem.KeyDown
       Try

           If e.Control And e.Shift And e.KeyCode = Keys.P Then

               ' Ctrl+Shift+P toggles TabPage6. It stores the menu text ("CuniCria" when shown,
               ' empty when hidden) under key pestañaacce, so the choice persists in that saved
               ' setting.
               If TabPage6.Parent Is Nothing Then

                   TabPage6.Parent = TabControl1
                   CuniCriaToolStripMenuItem.Text = "CuniCria"
                   SaveSetting(AppName:="MyApp", Section:="FormSettings", Key:="pestañaacce", Setting:=CuniCriaToolStripMenuItem.Text)
                   ' Index 4 is selected right after reattaching. A reattached page is added at
                   ' the end of the tab collection, so this selects it only if it lands at that
                   ' position.
                   TabControl1.SelectedIndex = 4
               ElseIf TabPage6.Parent IsNot Nothing Then

                   TabPage6.Parent = Nothing
                   CuniCriaToolStripMenuItem.Text = ""
                   SaveSetting(AppName:="MyApp", Section:="FormSettings", Key:="pestañaacce", Setting:=CuniCriaToolStripMenuItem.Text)

               End If


           End If
           ' Ctrl+Shift+U writes a fixed licence value to NumeroLicencia, persists it under
           ' NumeLicCunicria and shows the menu caption.
           If e.Control And e.Shift And e.KeyCode = Keys.U Then
               NumeroLicencia.Text = "LICENSE_KEY_PLACEHOLDER"
               SaveSetting(AppName:="MyApp", Section:="FormSettings", Key:="NumeLicCunicria", Setting:=NumeroLicencia.Text)
               CuniCriaToolStripMenuItem.Text = "CuniCria"
               MsgBox("El programa ha sido activado correctamente  " & Today, MsgBoxStyle.Information, "CuniCria, licencia")
           End If
           ' Ctrl+Shift+H empties the licence, persists the empty value and blanks the menu
           ' caption.
           If e.Control And e.Shift And e.KeyCode = Keys.H Then
               NumeroLicencia.Text = ""
               SaveSetting(AppName:="MyApp", Section:="FormSettings", Key:="NumeLicCunicria", Setting:=NumeroLicencia.Text)
               CuniCriaToolStripMenuItem.Text = ""
               MsgBox("Se ha eliminado la licencia, solo funcionara de forma limitada   " & Today, MsgBoxStyle.Exclamation, "CuniCria, licencia")
           End If

       Catch ex As Exception
           ' Errors here, including failures to save settings, are ignored without any message.
           Err.Clear()
       End Try
   End Sub




   Private Sub BajasToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BajasToolStripMenuItem1.Click
       Bajas.Show()
       Bajas.BringToFront()

   End Sub



   ''' <summary>
   ''' Writes the menu item's own text into column 7 of each row whose column-7 cell is selected,
   ''' then saves the table.
   ''' </summary>
   Private Sub MuertoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MuertoToolStripMenuItem.Click
       Dim row As DataGridViewRow
       Try


           For Each row In PajarosDataGridView.Rows

               If Val(row.Cells(7).Selected) = True Then
                   row.Cells(7).Value = MuertoToolStripMenuItem.Text.ToString()

               End If
           Next row
           ' Validate commits the grid edit and EndEdit closes the pending edit on the binding
           ' source. Only after both does Update see the new values and write them to the Pajaros
           ' table.
           Me.Validate()
           Me.PajarosBindingSource.EndEdit()
           Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)

           'cerramos contestual
           estado.Close()

           ' The save sound plays only after the update succeeded, because an exception jumps past
           ' this line.
           If Me.ActivaSonido.Checked = True Then My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)

       Catch ex As Exception
           ' Errors from any step, including the save, are shown in a message.
           MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "Error . . . ")
           Err.Clear()
       End Try

   End Sub

   Private Sub CuniCriaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CuniCriaToolStripMenuItem.Click

   End Sub


   ''' <summary>
   ''' Opens the Calendario form with today's date, placed so that its top is at the cursor and its
   ''' right edge at the cursor's x. It opens only when the grid has rows.
   ''' </summary>
   Private Sub FMadreAñoTextBox_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FMadreAñoTextBox.MouseDoubleClick
       If PajarosDataGridView.RowCount <> 0 Then

           Calendario.AxMonthView1.Value = Today      ' inicias el control con la fecha de hoy
           Calendario.Top = System.Windows.Forms.Control.MousePosition.Y  'posicion real del raton
           Calendario.Left = System.Windows.Forms.Control.MousePosition.X - Calendario.Width
           Calendario.Show()
           Calendario.BringToFront()
           Calendario.controlfechacalendario.Text = "17"   'donde se va agurdar el resultado
       End If
   End Sub

   Private Sub GroupBox9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox9.Enter

   End Sub

   Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click

   End Sub

   ''' <summary>
   ''' Shows the picture in the visorsolo viewer, with its pixel width and height in the title. It
   ''' does nothing when the grid is empty or the picture box has no image.
   ''' </summary>
   Private Sub PictureBox9_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseDoubleClick
      
       If PajarosDataGridView.RowCount = 0 Then Exit Sub
       Try
           If PictureBox9.Image Is Nothing Then Exit Sub
           visorsolo.PictureBox1.Image = PictureBox9.Image
           visorsolo.Show()
           visorsolo.BringToFront()
           visorsolo.Text = "CuniCria      Imagen Ancho: " + visorsolo.PictureBox1.Image.Width.ToString + "  -  Alto: " + visorsolo.PictureBox1.Image.Height.ToString
       Catch ex As Exception
           Err.Clear()
       End Try
   End Sub


   ''' <summary>
   ''' Reopens the Opciones drop-down, which closes when an item is clicked, then persists the value
   ''' typed in ToolStripTextBox17 under key aumentaimage.
   ''' </summary>
   Private Sub GuardarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripMenuItem1.Click

       OpcionesToolStripMenuItem.ShowDropDown()
       SaveSetting(AppName:="MyApp", Section:="FormSettings", Key:="aumentaimage", Setting:=ToolStripTextBox17.Text)
   End Sub

   Private Sub ToolStripTextBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox17.Click

   End Sub

   Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

   End Sub

   Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click

   End Sub

  
   ''' <summary>
   ''' Passes the typed character's code to soloNumeros. When it returns True the keystroke is
   ''' marked handled and never reaches the box.
   ''' </summary>
   Private Sub ToolStripTextBox17_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox17.KeyPress
       e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
   End Sub

   Private Sub NotaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotaTextBox.TextChanged

   End Sub
  
   ''' <summary>
   ''' Clears the father-year field and saves at once, using the same Validate, EndEdit, Update
   ''' order as above. It needs at least one grid row, and the delete sound plays only after a
   ''' successful save.
   ''' </summary>
   Private Sub Año_PadLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

       If PajarosDataGridView.RowCount = 0 Then Exit Sub
       Try
           FPadreAñoTextBox.Text = ""
           Me.Validate()
           Me.PajarosBindingSource.EndEdit()
           Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
           If Me.ActivaSonido.Checked = True Then My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)
       Catch ex As Exception
           MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "Error . . . ")
           Err.Clear()
       End Try
   End Sub

   ''' <summary>
   ''' Same as the father-year handler, but for the mother-year field.
   ''' </summary>
   Private Sub Label43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       If PajarosDataGridView.RowCount = 0 Then Exit Sub
       Try
           FMadreAñoTextBox.Text = ""
           Me.Validate()
           Me.PajarosBindingSource.EndEdit()
           Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
           If Me.ActivaSonido.Checked = True Then My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)
       Catch ex As Exception
           MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "Error . . . ")
           Err.Clear()
       End Try
   End Sub

   Private Sub TabPage19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage19.Click

   End Sub

   ''' <summary>
   ''' Empties TextBox41, and On Error Resume Next suppresses any error from doing so.
   ''' </summary>
   Private Sub Label65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label65.Click
       On Error Resume Next
       TextBox41.Text = ""
   End Sub

   Private Sub FMadreOtro500TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FMadreOtro500TextBox.TextChanged

   End Sub

  
End Class
