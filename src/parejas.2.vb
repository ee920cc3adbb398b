' Colors the text of one grid column by its value and shows the pixel size and file size of the
' father or mother photo in Label41. The two size methods work the same way and share Label41, its
' "X Y - Mb/Kb" placeholder and a temporary file. When Form1.Lgenecarpeta is checked, they measure
' a file whose path is a line of Tratamiento1TextBox, and only while TabControl2 is on index 1.
' Otherwise they save the shown image to Provisional.Jpeg and measure that file. Every method
' catches its own exceptions and returns 0.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Bitmap

Partial Public Class parejas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the fore color of column index 8 in each row by exact text match: "M" is green, "H" is
    ''' Peru and "X" is black. Any other text keeps its current color.
    ''' </summary>
    Public Function colorporsexo() As Integer
        Try
            ' If a row's cell 8 holds Nothing, ToString throws, the Catch ends the loop, and the
            ' rows after it keep their old color.
            For Each colorsexo As DataGridViewRow In CriasDataGridView.Rows
                If colorsexo.Cells(8).Value.ToString = "M" Then
                    colorsexo.Cells(8).Style.ForeColor = Color.Green
                End If
                If colorsexo.Cells(8).Value.ToString = "H" Then
                    colorsexo.Cells(8).Style.ForeColor = Color.Peru
                End If
                If colorsexo.Cells(8).Value.ToString = "X" Then
                    colorsexo.Cells(8).Style.ForeColor = Color.Black
                End If
            Next
        Catch ex As System.Exception
            Err.Clear()
        End Try
        Return 0
    End Function

    Public Function tamañodeimagenpadre() As Integer
        Try
            If Form1.Lgenecarpeta.Checked = True Then
                ' When the checkbox is checked but another tab is selected, the label is left as
                ' it was.
                If Me.TabControl2.SelectedIndex = "1" Then
                    If fotodelpadre.Image Is Nothing Then
                        Label41.Text = "X Y - Mb/Kb"
                    End If
                    If fotodelpadre.Image IsNot Nothing Then
                        Dim anchoPADRE, altoPADRE As String

                        anchoPADRE = fotodelpadre.Image.Width.ToString
                        altoPADRE = fotodelpadre.Image.Height.ToString

                        Dim mifotos As String() = Tratamiento1TextBox.Lines
                        ' Resizes the array to exactly three entries, so a box with fewer lines
                        ' still indexes. Missing lines become Nothing, and FileInfo on Nothing
                        ' throws, so Label41 shows the empty placeholder.
                        ReDim Preserve mifotos(2)

                        Dim ficheroPA As New System.IO.FileInfo(mifotos(0))
                        ' Bytes are first rounded to whole kilobytes by CInt and then divided
                        ' again. For example, 3,500,000 bytes gives 3417.97, which rounds to 3418,
                        ' and 3418 / 1024 shows as "3.34 Mb - 3418 Kb".
                        Dim TAMAÑOpa As Double = ((CInt(ficheroPA.Length / 1024)) / 1024)
                        Label41.Text = anchoPADRE & " x " & altoPADRE & "   " & Format(TAMAÑOpa, "###,###,##0.00") & " Mb  -  " & _
                                      CType(ficheroPA.Length / 1024, Int32).ToString & " Kb"
                    End If
                End If
            End If
            ' This branch is independent of the tab selection, so it updates the label whenever
            ' the checkbox is clear.
            If Form1.Lgenecarpeta.Checked = False Then
                If fotodelpadre.Image Is Nothing Then
                    Label41.Text = "X Y - Mb/Kb"
                End If
                If fotodelpadre.Image IsNot Nothing Then
                    Dim mibitp As Image
                    Dim anchoPADREC, altoPADREC As String
                    mibitp = fotodelpadre.Image
                    anchoPADREC = fotodelpadre.Image.Width.ToString
                    altoPADREC = fotodelpadre.Image.Height.ToString
                    ' The file is overwritten on every call and is also shared with the mother
                    ' method. So the size shown is the size of whatever Save writes, not of any
                    ' source file.
                    mibitp.Save(Application.StartupPath & "\" & "Provisional.Jpeg")
                    Dim ficheroPAC As New System.IO.FileInfo(Application.StartupPath & "\" & "Provisional.Jpeg")
                    Dim TAMAÑOpac As Double = ((CInt(ficheroPAC.Length / 1024)) / 1024)
                    Label41.Text = anchoPADREC & " x " & altoPADREC & "   " & Format(TAMAÑOpac, "###,###,##0.00") & " Mb  -  " & CType(ficheroPAC.Length / 1024, Int32).ToString & " Kb"
                End If
            End If
        Catch ex As System.Exception
            ' Any failure, such as a missing file, a bad path or a failed save, is discarded, and
            ' the label shows the empty placeholder.
            Label41.Text = "X Y - Mb/Kb"
            Err.Clear()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Mirrors the father method for fotodelamadre. It differs only in reading line index 1 of the
    ''' text box, which is the mother's path.
    ''' </summary>
    Public Function tamañodeimagenmadre() As Integer
        Try
            If Form1.Lgenecarpeta.Checked = True Then
                If Me.TabControl2.SelectedIndex = "1" Then
                    If fotodelamadre.Image Is Nothing Then
                        Label41.Text = "X Y - Mb/Kb"
                    End If
                    If fotodelamadre.Image IsNot Nothing Then
                        Dim anchoMadre, altoMadre As String

                        anchoMadre = fotodelamadre.Image.Width.ToString
                        altoMadre = fotodelamadre.Image.Height.ToString

                        Dim mifotom As String() = Tratamiento1TextBox.Lines
                        ' As in the father method, the array is padded to three entries. A box
                        ' with only one line leaves index 1 as Nothing, so FileInfo throws and the
                        ' placeholder is shown.
                        ReDim Preserve mifotom(2)
                        Dim ficheroma As New System.IO.FileInfo(mifotom(1))

                        Dim TAMAÑOma As Double = ((CInt(ficheroma.Length / 1024)) / 1024)
                        Label41.Text = anchoMadre & " x " & altoMadre & "   " & Format(TAMAÑOma, "###,###,##0.00") & " Mb  -  " & _
                                       CType(ficheroma.Length / 1024, Int32).ToString & " Kb"
                    End If
                End If
            End If
            If Form1.Lgenecarpeta.Checked = False Then
                If fotodelamadre.Image Is Nothing Then
                    Label41.Text = "X Y - Mb/Kb"
                End If
                If fotodelamadre.Image IsNot Nothing Then
                    Dim mimiba As Image
                    Dim anchoMadreC, altoMadreC As String
                    mimiba = fotodelamadre.Image
                    anchoMadreC = fotodelamadre.Image.Width.ToString
                    altoMadreC = fotodelamadre.Image.Height.ToString
                    ' Uses the same Provisional.Jpeg as the father method, so whichever method
                    ' runs last decides the file's contents.
                    mimiba.Save(Application.StartupPath & "\" & "Provisional.Jpeg")
                    Dim ficherommc As New System.IO.FileInfo(Application.StartupPath & "\" & "Provisional.Jpeg")
                    Dim TAMAÑOmac As Double = ((CInt(ficherommc.Length / 1024)) / 1024)
                    Label41.Text = anchoMadreC & " x " & altoMadreC & "   " & Format(TAMAÑOmac, "###,###,##0.00") & " Mb  -  " & CType(ficherommc.Length / 1024, Int32).ToString & " Kb"
                End If
            End If
        Catch ex As System.Exception
            ' Any failure, including a failed save or a missing path, is dropped, and the label is
            ' reset to the placeholder.
            Label41.Text = "X Y - Mb/Kb"
            Err.Clear()
        End Try
        Return 0
    End Function

End Class
