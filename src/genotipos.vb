' Shows a fixed list of genotype descriptions with a matching picture, and on confirmation writes
' the chosen text into a field of another form. Loading the form fills the list and selects the
' first entry, which shows its picture, status text and position counter. Confirming, either with
' Button1 or by double-clicking the list, reads a code from TextBox1 to pick which form and field
' receive the text, then closes. A context menu copies the selected text, and double-clicking the
' picture opens it in a separate viewer window.
Option Explicit On

Public Class genotipos

    ''' <summary>
    ''' Setting DialogResult before closing lets a caller that opened the form with ShowDialog read
    ''' which button ended it.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' The list order is the display order and the basis for the position counter, so inserting an
    ''' entry shifts the numbers of every later one.
    ''' </summary>
    Private Sub genotipos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each entry's exact text is also the picture's file name (see the SelectedIndexChanged
        ' handler) and the value copied into other forms, so editing a string means renaming its
        ' .jpg to match, spaces, underscores and parentheses included.
        Me.ListBox1.Items.Add("Agouti (Chesnut Agouti) A_ B_ C_ D_  E_ (Agouti Negro)")
        Me.ListBox1.Items.Add("Bew __ __ __ __ __ vv (Blanco de Ojos Azules)")
        Me.ListBox1.Items.Add("Black Otter at_ B_ C_ D_ E_ (Negro Fuego)")
        Me.ListBox1.Items.Add("Black Silver aa B_ C_ D_ E_ si si (Negro Plata)")
        Me.ListBox1.Items.Add("Black Silver Marten at_ B_ cchd_ D_ E_ (Negro Plata Marten)")
        Me.ListBox1.Items.Add("Black Tan at_ B_ C_ D_ E_ ww  (Negro Tan)")
        Me.ListBox1.Items.Add("Black Tort aa B_ C_ D_ ee (Tortoishelle)")
        Me.ListBox1.Items.Add("Blue (opal) Steel A_ B_ C_ dd EsE (Opal Acero)")
        Me.ListBox1.Items.Add("Blue (squirrel) Steel A_ B_ cchd_ dd EsE (Squirrel Acero)")
        Me.ListBox1.Items.Add("Blue aa B_ C_ dd E_ (Azul)")
        Me.ListBox1.Items.Add("Blue Otter at_ B_ C_ dd E_ (Azul Fuego)")
        Me.ListBox1.Items.Add("Blue point aa B_ cchl_ dd ee")
        Me.ListBox1.Items.Add("Blue Seal  aa B_ cchlcchl dd E_  =  aa B_ cchd_ dd E_ (Azul Seal)")
        Me.ListBox1.Items.Add("Blue Silver aa B_ C_ dd E_ si si (Azul Plata)")
        Me.ListBox1.Items.Add("Blue Silver Marten at_ B_ cchd_ dd E_ (Azul Plata Marten)")
        Me.ListBox1.Items.Add("Blue Tan at_ B_ C_ dd E_ ww (Azul Tan)")
        Me.ListBox1.Items.Add("Blue Tort aa B_ C_ dd ee  (Beige)")
        Me.ListBox1.Items.Add("Broken Negro aa_ B_ C_ D_ E_ Enen (english spotting)")
        Me.ListBox1.Items.Add("Chinchilla A_ B_ cchd_ D_ E_")
        Me.ListBox1.Items.Add("Chinchilla Choco Steel A_ bb cchd_ D_ EsE")
        Me.ListBox1.Items.Add("Chinchilla Negro Steel  A_ B_ cchd_ D_ EsE")
        Me.ListBox1.Items.Add("Choc Sable Marten at_ bb cchl_ D_ E_")
        Me.ListBox1.Items.Add("Choc Sable Steel A_ bb cchl_ D_ EsE")
        Me.ListBox1.Items.Add("Choc Silver Marten at_ bb cchd_ D_ E_")
        Me.ListBox1.Items.Add("Chocolate aa bb C_ D_ E_ (Havane)")
        Me.ListBox1.Items.Add("Chocolate Agouti A_ BB C _ D_ E_    (Amber)")
        Me.ListBox1.Items.Add("Chocolate Chinchilla A_ bb cchd_ D_ E_")
        Me.ListBox1.Items.Add("Chocolate Otter at_ bb C_ D_ E_")
        Me.ListBox1.Items.Add("Chocolate Point aa bb cchl_ D_ ee")
        Me.ListBox1.Items.Add("Chocolate Sable (Seal Black) aa bb cchl_ D_ E_")
        Me.ListBox1.Items.Add("Chocolate Sable Chinchilla A_ bb cchl_ D_ E_ (Chocolate Sable Agouti)")
        Me.ListBox1.Items.Add("Chocolate Seal aa bb cchl cchl D_ E_ =  aa bb cchd_ D_ E_")
        Me.ListBox1.Items.Add("Chocolate Silver aa bb C_ D_ E_ si si")
        Me.ListBox1.Items.Add("Chocolate Steel A_ bb C_ D_ EsE")
        Me.ListBox1.Items.Add("Chocolate Tan at_ bb C_ D_ E_ ww")
        Me.ListBox1.Items.Add("Chocolate Tort aa bb C_ D_ ee")
        Me.ListBox1.Items.Add("Dutch Black aa B_ C_ D_ E_ W_ du du")
        Me.ListBox1.Items.Add("Dutch Blue aa B_ C_ dd E_ W_ du du")
        Me.ListBox1.Items.Add("Dutch Chocolate aa bb C_ D_ E_ W_ du du")
        Me.ListBox1.Items.Add("Dutch Lila aa bb C_ dd E_ W_ du du")
        Me.ListBox1.Items.Add("Fawn-Cream (blue-gray eyes) A_ B_ C_ dd ee WW")
        Me.ListBox1.Items.Add("Fox (tort otter) at_ B_ C_ D_ ee")
        Me.ListBox1.Items.Add("Frosty A_ B_ cchd_ dd  ee WW")
        Me.ListBox1.Items.Add("Harlequin Japones Azul-Fawn A_ B_ C_ dd  ej_ W_")
        Me.ListBox1.Items.Add("Harlequin Japones Chocolate-Naranja  A_ bb C_ D_ ej_ W_")
        Me.ListBox1.Items.Add("Harlequin Japones Lilac-Fawn A_ bb C_ dd  ej_ W_")
        Me.ListBox1.Items.Add("Harlequin Japones Negro-Naranja  A_ B_ C_ D_ ej_ W_")
        Me.ListBox1.Items.Add("Himi Azul aa B_ ch_ dd E_")
        Me.ListBox1.Items.Add("Himi Black  aa B_ ch_ D_ E_ (Himalaya Negro)")
        Me.ListBox1.Items.Add("Himi Chocolate aa bb ch_ D_ E_")
        Me.ListBox1.Items.Add("Himi Lilac  aa bb ch_ dd E_")
        Me.ListBox1.Items.Add("Hotot aa B C_ dd EnEn  Dudu")
        Me.ListBox1.Items.Add("Hotot aa B_ C_ D_ EnEn  Dudu")
        Me.ListBox1.Items.Add("Hotot aa bb C_ D_ EnEn  Dudu")
        Me.ListBox1.Items.Add("Hotot aa bb C_ dd EnEn  Dudu")
        Me.ListBox1.Items.Add("Lilac (chinchilla) Steel A_ bb cchd_ dd EsE")
        Me.ListBox1.Items.Add("Lilac (linx) Steel A_ bb C_ dd EsE")
        Me.ListBox1.Items.Add("Lilac aa bb C_dd E_ (Gris unicolore)")
        Me.ListBox1.Items.Add("Lilac Chinchilla A_ bb cchd_ dd_ E_")
        Me.ListBox1.Items.Add("Lilac Otter at_ bb C_ dd E_")
        Me.ListBox1.Items.Add("Lilac Point  aa bb cchl_ dd ee")
        Me.ListBox1.Items.Add("Lilac Sable aa bb cchl_ dd E_")
        Me.ListBox1.Items.Add("Lilac Sable Chinchilla A_ bb cchl_ dd_ E_ (lilac sable agouti)")
        Me.ListBox1.Items.Add("Lilac Sable Marten at_ bb cchl_ dd E_")
        Me.ListBox1.Items.Add("Lilac Sable Steel A_ bb cchl_ dd EsE")
        Me.ListBox1.Items.Add("Lilac Seal aa bb cchl cchl dd E_ =  aa bb cchd_ dd E_")
        Me.ListBox1.Items.Add("Lilac Silver aa bb C_ dd E_ si si")
        Me.ListBox1.Items.Add("Lilac Silver marten at_ bb cchd_ dd E_")
        Me.ListBox1.Items.Add("Lilac Tan at_ bb C_ dd E_ ww")
        Me.ListBox1.Items.Add("Lilac Tort aa bb C_ dd ee")
        Me.ListBox1.Items.Add("Lynx A_ bb C_ dd E_")
        Me.ListBox1.Items.Add("Negro aa B_ C_ D_ E_")
        Me.ListBox1.Items.Add("Opal  A_ B_ C_ dd E_")
        Me.ListBox1.Items.Add("Orange-Fawn (brown eyes) A_ B_ C_ D_ ee WW")
        Me.ListBox1.Items.Add("Pink Eyed Dilute (aka lutino) pink eyes pp")
        Me.ListBox1.Items.Add("Red (brown eyes) A_ B_ C_ D_ ee ww")
        Me.ListBox1.Items.Add("Rew __ __ cc __ __  (Blanco Ojos Rojos)")
        Me.ListBox1.Items.Add("Sable Chinchilla A_ B_ cchl_ D_ E_ (Sable Agouti)")
        Me.ListBox1.Items.Add("Sable Marten at_ B_ cchl_ D_ E_")
        Me.ListBox1.Items.Add("Sable Point aa B_ cchl_ D_ ee")
        Me.ListBox1.Items.Add("Sable Point Marten at_ B_ cchl_ D_ ee")
        Me.ListBox1.Items.Add("Sable Steel A_ B_ cchl_ D_ EsE")
        Me.ListBox1.Items.Add("Seal Dark Sable aa B_ cchl_ D_ E_ = aa B_ cchd_ D_ E_")
        Me.ListBox1.Items.Add("Siamese Sable aa B_ cchl_ D_ E_")
        Me.ListBox1.Items.Add("Smoke Pearl aa B_ cchl_ dd E_")
        Me.ListBox1.Items.Add("Smoke Pearl Marten at_ B_ cchl_ dd E_")
        Me.ListBox1.Items.Add("Smoke Pearl Steel A_ B_ cchl_ dd EsE")
        Me.ListBox1.Items.Add("Smooke Pearl Chinchilla A_ B_ cchl_ dd E_ (Smoke Pearl Agouti)")
        Me.ListBox1.Items.Add("Squirrel A_ B_ cchd_ dd E_ (Blue Chinchilla)")
        Me.ListBox1.Items.Add("Steel Black  A_ B_ C_ D_ EsE")
        Me.ListBox1.Items.Add("Tricolored A_ B_  C_ dd ej_ Enen (Azul-Fawn-Blanco)")
        Me.ListBox1.Items.Add("Tricolored A_ B_ C_ D_ ej_ Enen (Negro-Naranja-Blanco)")
        Me.ListBox1.Items.Add("Tricolored A_ bb  C_ D_ ej_ Enen (Chocolate-Naranja-Blanco)")
        Me.ListBox1.Items.Add("Tricolored A_ bb  C_ dd_ ej_ Enen (Lila-Fawn-Blanco)")

        ' Selecting index 0 raises SelectedIndexChanged, so the first picture, status text and
        ' counter are already shown when the form opens. The list must hold at least one entry for
        ' this assignment to succeed.
        ListBox1.SelectedIndex = 0


    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        ' Passes the list's own sender and arguments on, so a double-click runs the same dispatch
        ' and closing as the button.
        Button1_Click(sender, e)
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            ' The file name is built from the entry text, so selecting "Negro aa B_ C_ D_ E_"
            ' loads StartupPath\Resource\genotipos\Negro aa B_ C_ D_ E_.jpg. If that file is
            ' missing or cannot be read, the PictureBox shows its ErrorImage rather than throwing
            ' here.
            PictureBox9.ImageLocation = IO.Path.Combine(Application.StartupPath, "Resource", "genotipos", ListBox1.Text + ".jpg")
            Me.ToolStripStatusLabel1.Text = ListBox1.Text
            ' Because + binds tighter than &, the index is incremented before concatenation, so
            ' the first of the 94 entries reads "1  de  94".
            Me.Label1.Text = ListBox1.SelectedIndex + 1 & "  de  " & ListBox1.Items.Count
        Catch ex As Exception
            ' Any exception from the path or the labels is discarded, leaving the previous picture
            ' and texts on screen.
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' TextBox1 holds a code from "1" to "5" that selects the receiving form and field. Any other
    ''' value, including empty, writes nothing and only closes the form. The forms are reached
    ''' through their VB default instances, so the write goes to those instances.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "1" Then
            ' Codes 1 and 3 also enable ToolStripButton21 and set the unsaved-changes status text,
            ' so the user sees that the receiving form needs saving.
            Form1.PlumajeTextBox.Text = ListBox1.Text
            Form1.ToolStripButton21.Enabled = True
            Form1.ToolStripStatusLabel5.Enabled = True
            Form1.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        End If
        If TextBox1.Text = "2" Then
            ' Code 2 enables the target's ToolStripButton21 but does not change its status label.
            Bajas.Nuevo300TextBox.Text = ListBox1.Text
            Bajas.ToolStripButton21.Enabled = True
        End If
        If TextBox1.Text = "3" Then
            gastos.CriadorpropitarioTextBox.Text = ListBox1.Text
            gastos.ToolStripButton21.Enabled = True
            gastos.ToolStripStatusLabel5.Enabled = True
            gastos.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        End If

        If TextBox1.Text = "4" Then
            ' Code 4 only sets the text and marks nothing as changed.
            gastos.ToolStripTextBox6.Text = ListBox1.Text
        End If

        '---------------------------------------------------------------------------------------------------VARIACION genotipos
        If TextBox1.Text = "5" Then

            ' Unlike the other codes, code 5 saves at once instead of leaving changes pending in
            ' the target form.
            parejas.NodrizanombreTextBox.Text = ListBox1.Text

            ' Order matters here. Validate commits the focused control's pending edit, EndEdit
            ' pushes bound values into the current Crias row, and Update then writes changed rows
            ' to the database. Without EndEdit, the new value could still be pending and would not
            ' be saved.
            parejas.Validate()
            parejas.CriasBindingSource.EndEdit()
            parejas.CriasTableAdapter.Update(parejas.AviCDatosDataSet.Crias)
            Me.Close()
        End If
        ' Runs for every code, so the form always closes after a confirmation attempt.
        Me.Close()

    End Sub

    Private Sub CopiarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripMenuItem.Click
        Try
            ' Clearing first means that if SetText then fails, the clipboard is left empty rather
            ' than holding older content. Clipboard errors, for example when another process holds
            ' it, are swallowed by the Catch.
            Clipboard.Clear()
            Clipboard.SetText(ListBox1.Text)
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
    End Sub

    Private Sub PictureBox9_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseDoubleClick
        Try
            ' Stops when no picture was loaded or when the PictureBox is showing its ErrorImage
            ' because the file failed to load, so the viewer opens only for a real genotype image.
            If PictureBox9.Image Is Nothing OrElse PictureBox9.Image Is PictureBox9.ErrorImage Then Exit Sub
            visorsolo.PictureBox1.Image = PictureBox9.Image
            visorsolo.Show()
            ' BringToFront keeps an already open viewer from staying hidden behind this form when
            ' it is reused for another picture.
            visorsolo.BringToFront()
            ' The title reports the image's pixel dimensions, read back from the viewer's
            ' PictureBox after the assignment.
            visorsolo.Text = "CuniCria      Imagen Ancho: " + visorsolo.PictureBox1.Image.Width.ToString + "  -  Alto: " + visorsolo.PictureBox1.Image.Height.ToString
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
End Class
