' Paints a DataGridView cell as a progress bar with GDI+ gradients, using the
' DataGridViewCellPaintingEventArgs of a CellPainting event. The public overloads only pack one or
' two colors and percentages into arrays and pass them to the private array versions, which do all
' the drawing. With no percentage the whole cell gets a two-band gradient. With one percentage it
' gets an outlined bar of that share of the width, and a second percentage adds a marker fading in
' toward its position. A successful call sets e.Handled so the grid does not repaint the cell.
Imports System.Drawing.Drawing2D

Public Class Bar
    ''' <summary>
    ''' Pinta con degradado la celda de un datagridview
    ''' </summary>
    Public Shared Sub PintaDegradado(ByVal oColor As Color, ByVal e As DataGridViewCellPaintingEventArgs)
        ' -1 means no percentage; the next overload turns it into an empty array.
        PintaDegradado(oColor, e, -1)
    End Sub

    ''' <summary>
    ''' Pinta con degradado la celda de un datagridview, con porcentaje
    ''' </summary>
    Public Shared Sub PintaDegradado(ByVal oColor As Color, ByVal e As DataGridViewCellPaintingEventArgs, ByVal iPorcentaje As Integer)

        Dim aColo() As Color = {oColor}
        Dim aPor() As Integer = {iPorcentaje}
        ' An empty array, not {-1}, sends the core method to its no-percentage branch, which fills
        ' the whole cell without an outline. Any other value of zero or less stays in the array
        ' and gives an outlined cell with no bar.
        If iPorcentaje = -1 Then
            Dim aux(-1) As Integer
            PintaDegradado(aColo, e, aux)
        Else
            PintaDegradado(aColo, e, aPor)
        End If
    End Sub

    ''' <summary>
    ''' Pinta con degradado la celda de un datagridview, con porcentaje y objetivo
    ''' </summary>
    Public Shared Sub PintaDegradado(ByVal oColor As Color, ByVal e As DataGridViewCellPaintingEventArgs, ByVal iPorcentaje As Integer, ByVal iObjetivo As Integer, ByVal oColorObjetivo As System.Drawing.Color)

        ' Index 0 is the bar and index 1 the target, the order in which the core method reads both
        ' arrays.
        Dim aColo() As Color = {oColor, oColorObjetivo}
        Dim aPor() As Integer = {iPorcentaje, iObjetivo}

        PintaDegradado(aColo, e, aPor)
    End Sub


    ''' <summary>
    ''' Public entry to the PintaDegradado2 array version, packing its arguments like the matching
    ''' PintaDegradado overload.
    ''' </summary>
    Public Shared Sub PintaDegradado2(ByVal oColor As Color, ByVal e As DataGridViewCellPaintingEventArgs, ByVal iPorcentaje As Integer, ByVal iObjetivo As Integer, ByVal oColorObjetivo As System.Drawing.Color)

        Dim aColo() As Color = {oColor, oColorObjetivo}
        Dim aPor() As Integer = {iPorcentaje, iObjetivo}

        PintaDegradado2(aColo, e, aPor)
    End Sub

    ''' <summary>
    ''' Core painter. aColores(0) colors the bar, and aColores(1) colors the target marker, read
    ''' only when a second percentage exists. aPorcentajes may hold zero, one or two values, and its
    ''' length selects the layout.
    ''' </summary>
    Private Shared Sub PintaDegradado(ByVal aColores() As Color, ByVal e As DataGridViewCellPaintingEventArgs, ByVal aPorcentajes() As Integer)
        Dim oGrad1 As LinearGradientBrush = Nothing
        Dim oGrad2 As LinearGradientBrush = Nothing
        Dim oGrad3 As LinearGradientBrush = Nothing
        Dim oColor As Color = aColores(0)
        Dim rectBar, rectBar2, rectMeta, rectBar3 As Rectangle

        Try
            ' Working rectangle is the cell bounds moved one pixel up and left, same size; every
            ' offset below is measured from it.
            Dim rect As Rectangle = New Rectangle(e.CellBounds.X - 1, e.CellBounds.Y - 1, e.CellBounds.Width, e.CellBounds.Height)

            ' Values above 100 are capped in place so neither bar nor marker runs past the inner
            ' width; negative values are left as they are.
            For i As Integer = 0 To aPorcentajes.Length - 1
                If aPorcentajes(i) > 100 Then aPorcentajes(i) = 100
            Next

            Dim rectOutline As New Rectangle()   'Contorno
            Dim iValor As Integer = 0
            Dim bOutLine As Boolean = False
            If aPorcentajes.Length > 0 Then
                bOutLine = True
                iValor = aPorcentajes(0)
                If iValor > 0 Then
                    ' Bar width is that share of the inner width rect.Width - 7, and its height is
                    ' half of rect.Height - 8. For a 107 by 24 cell at 50: (100 * 50) * 0.01 +
                    ' 0.49 = 50.49, so 50 pixels wide, and (24 - 8) / 2 = 8 high.
                    rectBar = New Rectangle(rect.X + 4, rect.Y + 4, CInt(((rect.Width - 7) * iValor) * 0.01 + 0.49), CInt((rect.Height - 8) / 2))
                    If rectBar.Width > rect.Width - 7 Then rectBar.Width = rect.Width - 7


                    ' The lower band starts one pixel above the upper band's bottom so the two
                    ' overlap without a gap. In the 24-pixel example it starts at rect.Y + 11 and
                    ' is 24 - 6 - 8 = 10 high. rectBar3 is the whole inner area, filled white
                    ' behind the bar.
                    rectBar2 = New Rectangle(rect.X + 4, rectBar.Bottom - 1, rectBar.Width, rect.Height - 6 - rectBar.Height)
                    rectBar3 = New Rectangle(rect.X + 4, rect.Y + 4, rect.Width - 7, rect.Height - 7)

                    oGrad1 = New LinearGradientBrush(rectBar, Color.White, Color.FromArgb(180, oColor), LinearGradientMode.Vertical)
                    oGrad2 = New LinearGradientBrush(rectBar2, oColor, Color.FromArgb(70, oColor), LinearGradientMode.Vertical)

                End If

                If aPorcentajes.Length > 1 Then
                    Dim iValor2 As Integer = aPorcentajes(1)
                    ' Marker ends at the target share of the inner width and reaches back 20
                    ' pixels, clipped at the bar's left edge. With width 107 and target 80, iFin =
                    ' rect.X + 84 and the marker is 20 wide. With target 10, iFin = rect.X + 14,
                    ' iInicio is clipped to rect.X + 4 and the marker is 10 wide.
                    Dim iFin As Integer = CInt(rect.X + 4 + Math.Round(((rect.Width - 7) * iValor2) * 0.01 + 0.49))
                    Dim iInicio As Integer = iFin - 20
                    If iInicio < rect.X + 4 Then iInicio = rect.X + 4
                    rectMeta = New Rectangle(iInicio, rect.Y + 2, iFin - iInicio, rect.Height - 4)
                    ' Goes from fully transparent to the target color, so the marker is strongest
                    ' at the target position.
                    oGrad3 = New LinearGradientBrush(rectMeta, Color.FromArgb(0, aColores(1)), aColores(1), LinearGradientMode.Horizontal)
                End If

                rectOutline = New Rectangle(rect.X + 3, rect.Y + 3, rect.Width - 6, rect.Height - 6)
            Else
                'Atenuar el color y porcentajes
                rectBar = New Rectangle(rect.X + 1, rect.Y + 1, rect.Width - 1, CInt(rect.Height / 2))
                ' Without percentages the two bands cover the whole cell, split at half its
                ' height, and no outline or marker is made.
                rectBar2 = New Rectangle(rect.X + 1, rectBar.Bottom - 1, rect.Width - 1, rect.Height - rectBar.Height)
                rectBar3 = New Rectangle(rect.X + 1, rect.Y + 1, rect.Width - 1, rect.Height)

                oGrad1 = New LinearGradientBrush(rectBar, Color.White, Color.FromArgb(180, oColor), LinearGradientMode.Vertical)
                oGrad2 = New LinearGradientBrush(rectBar2, oColor, Color.FromArgb(70, oColor), LinearGradientMode.Vertical)
            End If

            ' Background, including selection color, goes first so the white fill, bar and marker
            ' are drawn over it.
            e.PaintBackground(e.CellBounds, True)

            If bOutLine Then e.Graphics.DrawRectangle(Pens.DimGray, rectOutline)

            ' oGrad1 is Nothing only when the first percentage is zero or less; then only the
            ' outline and any marker are drawn.
            If Not oGrad1 Is Nothing Then
                'Pinta de blanco
                e.Graphics.FillRectangle(Brushes.White, rectBar3)

                e.Graphics.FillRectangle(oGrad1, rectBar)
                e.Graphics.FillRectangle(oGrad2, rectBar2)
            End If
            If Not oGrad3 Is Nothing Then
                e.Graphics.FillRectangle(oGrad3, rectMeta)
            End If

            ' Text and border are painted last so they stay visible above the bar.
            e.PaintContent(rect)
            e.Paint(rect, DataGridViewPaintParts.Border)
            ' Stops the grid from drawing its default look over the bar. If anything above throws,
            ' this line is skipped and the grid paints the cell normally, while the exception only
            ' reaches debug output.
            e.Handled = True
        Catch Ex As Exception
            Debug.Print(Ex.Message)
        Finally

            ' Brushes wrap GDI+ resources, so each one created is disposed whether painting
            ' succeeded or not.
            If Not oGrad1 Is Nothing Then
                oGrad1.Dispose()
                oGrad1 = Nothing
            End If
            If Not oGrad2 Is Nothing Then
                oGrad2.Dispose()
                oGrad2 = Nothing
            End If
            If Not oGrad3 Is Nothing Then
                oGrad3.Dispose()
                oGrad3 = Nothing
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Same steps and measurements as the PintaDegradado array version, so the comments there apply
    ''' here too.
    ''' </summary>
    Private Shared Sub PintaDegradado2(ByVal aColores() As Color, ByVal e As DataGridViewCellPaintingEventArgs, ByVal aPorcentajes() As Integer)
        Dim oGrad1 As LinearGradientBrush = Nothing
        Dim oGrad2 As LinearGradientBrush = Nothing
        Dim oGrad3 As LinearGradientBrush = Nothing
        Dim oColor As Color = aColores(0)
        Dim rectBar, rectBar2, rectMeta, rectBar3 As Rectangle
        Try
            Dim rect As Rectangle = New Rectangle(e.CellBounds.X - 1, e.CellBounds.Y - 1, e.CellBounds.Width, e.CellBounds.Height)
            For i As Integer = 0 To aPorcentajes.Length - 1
                If aPorcentajes(i) > 100 Then aPorcentajes(i) = 100
            Next
            Dim rectOutline As New Rectangle()   'Contorno
            Dim iValor As Integer = 0
            Dim bOutLine As Boolean = False
            If aPorcentajes.Length > 0 Then
                bOutLine = True
                iValor = aPorcentajes(0)
                If iValor > 0 Then
                    rectBar = New Rectangle(rect.X + 4, rect.Y + 4, CInt(((rect.Width - 7) * iValor) * 0.01 + 0.49), CInt((rect.Height - 8) / 2))
                    If rectBar.Width > rect.Width - 7 Then rectBar.Width = rect.Width - 7
                    rectBar2 = New Rectangle(rect.X + 4, rectBar.Bottom - 1, rectBar.Width, rect.Height - 6 - rectBar.Height)
                    rectBar3 = New Rectangle(rect.X + 4, rect.Y + 4, rect.Width - 7, rect.Height - 7)
                    oGrad1 = New LinearGradientBrush(rectBar, Color.White, Color.FromArgb(180, oColor), LinearGradientMode.Vertical)
                    oGrad2 = New LinearGradientBrush(rectBar2, oColor, Color.FromArgb(70, oColor), LinearGradientMode.Vertical)
                End If
                If aPorcentajes.Length > 1 Then
                    Dim iValor2 As Integer = aPorcentajes(1)

                    Dim iFin As Integer = CInt(rect.X + 4 + Math.Round(((rect.Width - 7) * iValor2) * 0.01 + 0.49))
                    Dim iInicio As Integer = iFin - 20
                    If iInicio < rect.X + 4 Then iInicio = rect.X + 4
                    rectMeta = New Rectangle(iInicio, rect.Y + 2, iFin - iInicio, rect.Height - 4)
                    oGrad3 = New LinearGradientBrush(rectMeta, Color.FromArgb(0, aColores(1)), aColores(1), LinearGradientMode.Horizontal)
                End If

                rectOutline = New Rectangle(rect.X + 3, rect.Y + 3, rect.Width - 6, rect.Height - 6)
            Else
                'Atenuar el color y porcentajes
                rectBar = New Rectangle(rect.X + 1, rect.Y + 1, rect.Width - 1, CInt(rect.Height / 2))
                rectBar2 = New Rectangle(rect.X + 1, rectBar.Bottom - 1, rect.Width - 1, rect.Height - rectBar.Height)
                rectBar3 = New Rectangle(rect.X + 1, rect.Y + 1, rect.Width - 1, rect.Height)
                oGrad1 = New LinearGradientBrush(rectBar, Color.White, Color.FromArgb(180, oColor), LinearGradientMode.Vertical)
                oGrad2 = New LinearGradientBrush(rectBar2, oColor, Color.FromArgb(70, oColor), LinearGradientMode.Vertical)
            End If

            e.PaintBackground(e.CellBounds, True)

            If bOutLine Then e.Graphics.DrawRectangle(Pens.DimGray, rectOutline)

            If Not oGrad1 Is Nothing Then
                'Pinta de blanco
                e.Graphics.FillRectangle(Brushes.White, rectBar3)
                e.Graphics.FillRectangle(oGrad1, rectBar)
                e.Graphics.FillRectangle(oGrad2, rectBar2)
            End If
            If Not oGrad3 Is Nothing Then
                e.Graphics.FillRectangle(oGrad3, rectMeta)
            End If

            e.PaintContent(rect)
            e.Paint(rect, DataGridViewPaintParts.Border)
            e.Handled = True
        Catch Ex As Exception
            Debug.Print(Ex.Message)
        Finally
            If Not oGrad1 Is Nothing Then
                oGrad1.Dispose()
                oGrad1 = Nothing
            End If
            If Not oGrad2 Is Nothing Then
                oGrad2.Dispose()
                oGrad2 = Nothing
            End If
            If Not oGrad3 Is Nothing Then
                oGrad3.Dispose()
                oGrad3 = Nothing
            End If
        End Try
    End Sub
End Class
