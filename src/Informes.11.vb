' Menu handlers on the reports form that restyle Chart1 by setting the chart type and drawing
' options of its first three series and its first chart area. Each styling handler sets Series(0)
' first, then ChartAreas(0) 3D mode and custom properties, then copies only the chart type to
' Series(1) and Series(2). Every handler wraps its work in Try and discards any exception with
' Err.Clear, so a failure part way leaves the settings applied before it in place. The later short
' handlers let a second menu entry reuse a primary handler, so editing a primary handler changes
' both entries.
Imports System
Imports System.Math
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D

Partial Public Class Informes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches the chart to flat doughnuts with a concave look on the first series; the later menu
    ''' entry DCóncavoToolStripMenuItem1 also runs this handler.
    ''' </summary>
    Private Sub DConcaboToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DConcaboToolStripMenuItem.Click

        Try

            ' Series(0) is changed before Series(1) and Series(2) are touched, so with a
            ' one-series chart it still becomes a doughnut before the Series(1) access throws and
            ' the catch ends the handler.
            Chart1.Series(0).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Doughnut
            Chart1.ChartAreas(0).Area3DStyle.Enable3D = False
            ' PieDrawingStyle is a string custom property and is set only on Series(0); Series(1)
            ' and Series(2) keep whatever style an earlier handler gave them.
            Chart1.Series(0)("PieDrawingStyle") = "Concave"

            Chart1.Series(1).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Doughnut
            Chart1.Series(2).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Doughnut

        Catch ex As Exception
            ' The exception is dropped without any message, so the user sees only the changes made
            ' before the failing line.
            Err.Clear()
        End Try


    End Sub


    ''' <summary>
    ''' Same doughnut setup as the concave handler but with the SoftEdge style on Series(0);
    ''' DLisoToolStripMenuItem2 reuses it.
    ''' </summary>
    Private Sub DLisoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DLisoToolStripMenuItem.Click

        Try

            Chart1.Series(0).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Doughnut
            Chart1.ChartAreas(0).Area3DStyle.Enable3D = False
            Chart1.Series(0)("PieDrawingStyle") = "SoftEdge"

            Chart1.Series(1).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Doughnut
            Chart1.Series(2).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Doughnut

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Doughnut with the Default pie style, which replaces a Concave or SoftEdge look left on
    ''' Series(0) by the two handlers above.
    ''' </summary>
    Private Sub AreaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreaToolStripMenuItem.Click

        Try

            Chart1.Series(0).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Doughnut
            Chart1.ChartAreas(0).Area3DStyle.Enable3D = False
            Chart1.Series(0)("PieDrawingStyle") = "Default"

            Chart1.Series(1).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Doughnut
            Chart1.Series(2).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Doughnut

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other pie handlers this one sets SoftEdge on all three series and never touches
    ''' Area3DStyle.Enable3D, so if a pyramid or 3D line handler ran before, the pies are drawn in
    ''' 3D.
    ''' </summary>
    Private Sub AreasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreasToolStripMenuItem.Click

        Try

            Chart1.Series(0).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
            Chart1.Series(0)("PieDrawingStyle") = "SoftEdge"

            Chart1.Series(1).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
            Chart1.Series(1)("PieDrawingStyle") = "SoftEdge"

            Chart1.Series(2).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
            Chart1.Series(2)("PieDrawingStyle") = "SoftEdge"
        Catch ex As Exception
            Err.Clear()
        End Try


    End Sub

    ''' <summary>
    ''' Pie counterpart of the concave doughnut handler: it turns 3D off and styles only Series(0).
    ''' </summary>
    Private Sub DCóncavoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DCóncavoToolStripMenuItem.Click

        Try

            Chart1.Series(0).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
            Chart1.ChartAreas(0).Area3DStyle.Enable3D = False
            Chart1.Series(0)("PieDrawingStyle") = "Concave"

            Chart1.Series(1).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
            Chart1.Series(2).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Flat pie with SoftEdge on Series(0) only, in contrast to the all-series SoftEdge handler
    ''' above.
    ''' </summary>
    Private Sub DLisoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DLisoToolStripMenuItem1.Click

        Try

            Chart1.Series(0).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
            Chart1.ChartAreas(0).Area3DStyle.Enable3D = False
            Chart1.Series(0)("PieDrawingStyle") = "SoftEdge"

            Chart1.Series(1).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
            Chart1.Series(2).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Flat pie with the Default style on Series(0), clearing any Concave or SoftEdge set earlier
    ''' on that series.
    ''' </summary>
    Private Sub AreaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreaToolStripMenuItem1.Click

        Try

            Chart1.Series(0).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
            Chart1.ChartAreas(0).Area3DStyle.Enable3D = False
            Chart1.Series(0)("PieDrawingStyle") = "Default"

            Chart1.Series(1).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
            Chart1.Series(2).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie

        Catch ex As Exception
            Err.Clear()
        End Try


    End Sub

    ''' <summary>
    ''' Turns all three series into 3D pyramids without setting Pyramid3DDrawingStyle, so any base
    ''' style left by the two handlers below stays on Series(0).
    ''' </summary>
    Private Sub PiramideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PiramideToolStripMenuItem.Click

        Try

            Chart1.Series(0).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pyramid
            ' The gap is stored as the string "1" and is applied only to Series(0).
            Chart1.Series(0)("PyramidPointGap") = "1"

            ' 3D must be on for the Pyramid3DDrawingStyle set by the following handlers to show;
            ' all three pyramid handlers turn it on.
            Chart1.ChartAreas(0).Area3DStyle.Enable3D = True

            Chart1.Series(1).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pyramid
            Chart1.Series(2).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pyramid

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' 3D pyramid with a circular base on Series(0); LisoToolStripMenuItem1 reuses it.
    ''' </summary>
    Private Sub LisoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LisoToolStripMenuItem.Click


        Try

            ' The gap is a custom property kept on the series, so setting it before the chart type
            ' changes to Pyramid still takes effect once the type is switched.
            Chart1.Series(0)("PyramidPointGap") = "1"

            Chart1.ChartAreas(0).Area3DStyle.Enable3D = True
            Chart1.Series(0).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pyramid
            ' CircularBase here and SquareBase in the next handler overwrite each other, so the
            ' last of the two clicked decides the base shape.
            Chart1.Series(0)("Pyramid3DDrawingStyle") = "CircularBase"

            Chart1.Series(1).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pyramid
            Chart1.Series(2).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pyramid

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Same as the circular pyramid handler except the base style is SquareBase.
    ''' </summary>
    Private Sub BaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaseToolStripMenuItem.Click

        Try

            Chart1.Series(0)("PyramidPointGap") = "1"

            Chart1.ChartAreas(0).Area3DStyle.Enable3D = True
            Chart1.Series(0).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pyramid
            Chart1.Series(0)("Pyramid3DDrawingStyle") = "SquareBase"

            Chart1.Series(1).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pyramid
            Chart1.Series(2).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pyramid

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' 3D line chart with a point depth of 20 on the first chart area; ToolStripMenuItem36 reuses
    ''' it.
    ''' </summary>
    Private Sub ToolStripMenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem32.Click

        Try

            Chart1.Series(0).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
            Chart1.ChartAreas(0).Area3DStyle.Enable3D = True

            ' The Fire palette lasts only when the chart has a single series, because the block
            ' below resets every palette to None when there are more.
            Chart1.Series(0).Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Fire

            Chart1.ChartAreas(0).Area3DStyle.PointDepth = 20

            ' The Count check guards the Series(1) and Series(2) accesses; for example, with 1
            ' series only Series(0) becomes a Fire-coloured line, with 3 series all become lines
            ' with no palette.
            If Chart1.Series.Count > 1 Then
                Chart1.Series(1).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
                Chart1.Series(2).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line

                ' With the palette set to None each series is drawn in its own series colour
                ' instead of a different colour per point.
                Chart1.Series(0).Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
                Chart1.Series(1).Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
                Chart1.Series(2).Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
            End If

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Switches to plain lines but leaves Enable3D and PointDepth as they were, so after the 3D
    ''' line handler the lines are still drawn in 3D; LíneaToolStripMenuItem reuses it.
    ''' </summary>
    Private Sub LineaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LineaToolStripMenuItem.Click

        Try

            Chart1.Series(0).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line

            ' As in the 3D line handler, the other two series and the palette reset are handled
            ' only when more than one series exists.
            If Chart1.Series.Count > 1 Then
                Chart1.Series(1).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
                Chart1.Series(2).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line

                Chart1.Series(0).Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
                Chart1.Series(1).Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
                Chart1.Series(2).Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
            End If


        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Step-line variant of the line handler, with the same Count guard and palette reset and no
    ''' change to the 3D setting.
    ''' </summary>
    Private Sub STEPLineaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STEPLineaToolStripMenuItem.Click

        Try

            Chart1.Series(0).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine

            If Chart1.Series.Count > 1 Then
                Chart1.Series(1).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
                Chart1.Series(2).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine

                Chart1.Series(0).Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
                Chart1.Series(1).Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
                Chart1.Series(2).Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
            End If

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub


    ''' <summary>
    ''' Smooth spline variant of the line handler, again keeping the current 3D setting.
    ''' </summary>
    Private Sub SPLineaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SPLineaToolStripMenuItem.Click

        Try

            Chart1.Series(0).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline

            If Chart1.Series.Count > 1 Then
                Chart1.Series(1).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
                Chart1.Series(2).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline

                Chart1.Series(0).Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
                Chart1.Series(1).Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
                Chart1.Series(2).Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
            End If


        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Toggles the legend entries of all three series together, using Series(0) as the current
    ''' state, and mirrors the result in the Checked marks of this item and SalirToolStripMenuItem.
    ''' </summary>
    Private Sub CambiaRGBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CambiaRGBToolStripMenuItem.Click

        Try

            ' Example: with the legend hidden, this branch shows all three entries and checks both
            ' menu items.
            If Chart1.Series(0).IsVisibleInLegend = False Then
                Chart1.Series(0).IsVisibleInLegend = True
                Chart1.Series(1).IsVisibleInLegend = True
                Chart1.Series(2).IsVisibleInLegend = True
                CambiaRGBToolStripMenuItem.Checked = True
                SalirToolStripMenuItem.Checked = True

                ' Without this exit the second If would see the value just set to True and hide
                ' the legend again, so one click would change nothing.
                Exit Sub

            End If
            ' Reached only when the legend was showing; hides all three entries and clears both
            ' check marks.
            If Chart1.Series(0).IsVisibleInLegend = True Then
                Chart1.Series(0).IsVisibleInLegend = False
                Chart1.Series(1).IsVisibleInLegend = False
                Chart1.Series(2).IsVisibleInLegend = False
                CambiaRGBToolStripMenuItem.Checked = False
                SalirToolStripMenuItem.Checked = False

                Exit Sub

            End If

        Catch ex As Exception
            Err.Clear()
        End Try


    End Sub


    ''' <summary>
    ''' Each handler from here down forwards the click unchanged to another handler, so a second
    ''' menu entry behaves exactly like its primary one.
    ''' </summary>
    Private Sub ToolStripMenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem38.Click
        ToolStripButton22_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        ToolStripMenuItem4_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        ToolStripButton3_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        ' Opens the chart control's own page setup dialog for printing Chart1.
        Chart1.Printing.PageSetup()
    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        ' Shows the chart control's print preview of Chart1.
        Chart1.Printing.PrintPreview()
    End Sub

    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.Click
        DGráficoToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem35.Click
        ToolStripMenuItem34_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem37.Click

    End Sub


    ''' <summary>
    ''' The X1 to X5 entries ending in 1 run the matching handlers without the suffix.
    ''' </summary>
    Private Sub X1ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X1ToolStripMenuItem1.Click
        X1ToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub X2ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X2ToolStripMenuItem1.Click
        X2ToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub X3ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X3ToolStripMenuItem1.Click
        X3ToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub X4ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X4ToolStripMenuItem1.Click
        X4ToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub X5ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X5ToolStripMenuItem1.Click
        X5ToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub BoorarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoorarToolStripMenuItem1.Click
        DGráficoToolStripMenuItem1_Click(sender, e)
    End Sub

    Private Sub ColumnasToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnasToolStripMenuItem1.Click
        ColumnasToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub CilindrosToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CilindrosToolStripMenuItem1.Click
        CilindrosToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub MarcasToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarcasToolStripMenuItem1.Click
        MarcasToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub CambiarColor23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CambiarColor23.Click
        ArosToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Doughnut and pie entries with a numeric suffix run the styling handlers defined earlier in
    ''' this class.
    ''' </summary>
    Private Sub DCóncavoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DCóncavoToolStripMenuItem1.Click
        DConcaboToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub DLisoToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DLisoToolStripMenuItem2.Click
        DLisoToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub AreaToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreaToolStripMenuItem2.Click
        AreaToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub BorrarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarToolStripMenuItem1.Click
        AreasToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub DCóncavoToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DCóncavoToolStripMenuItem2.Click
        DCóncavoToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub DLisoToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DLisoToolStripMenuItem3.Click
        DLisoToolStripMenuItem1_Click(sender, e)
    End Sub

    Private Sub AreaToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreaToolStripMenuItem3.Click
        AreaToolStripMenuItem1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Runs the basic pyramid handler despite its name, so it changes chart type rather than
    ''' colours.
    ''' </summary>
    Private Sub BorrarLosTresColoresToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarLosTresColoresToolStripMenuItem.Click
        PiramideToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub LisoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LisoToolStripMenuItem1.Click
        LisoToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub BaseToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaseToolStripMenuItem1.Click
        BaseToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Runs the 3D Fire-palette line handler.
    ''' </summary>
    Private Sub ToolStripMenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem36.Click
        ToolStripMenuItem32_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Runs the plain line handler, which keeps the current 3D setting.
    ''' </summary>
    Private Sub LíneaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LíneaToolStripMenuItem.Click
        LineaToolStripMenuItem_Click(sender, e)
    End Sub

End Class
