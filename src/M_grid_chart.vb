' Paints a DataGridView cell during CellPainting as a gradient bar that shows a percentage, with
' an optional target marker. The public overloads pack a colour and a percentage, plus an optional
' target percentage and colour, into arrays and pass them to a private worker. The worker caps
' percentages at 100, derives the track, bar, frame and marker rectangles from the cell bounds,
' and fills them with gradient brushes that it disposes. It then draws the cell's content and
' border on top and marks the event handled. With no percentage, the whole cell gets a two-tone
' gradient instead.
Imports System
Imports System.Diagnostics
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Module M_grid_chart

    ''' <summary>
    ''' Holds only shared helpers; each call draws into one cell through its event args' Graphics
    ''' and sets e.Handled.
    ''' </summary>
    Public Class Bar


        ''' <summary>
        ''' Passing -1 means "no percentage" and leads to the full-cell gradient.
        ''' </summary>
        Public Shared Sub PintaDegradado(ByVal oColor As Color, ByVal e As DataGridViewCellPaintingEventArgs)
            PintaDegradado(oColor, e, -1)
        End Sub
        Public Shared Sub PintaDegradado(ByVal oColor As Color, ByVal e As DataGridViewCellPaintingEventArgs, ByVal iPorcentaje As Integer)
            Dim aColores As Color() = {oColor}
            Dim aPorcentajes As Integer() = {iPorcentaje}
            ' Any other value, including 0 or a negative one, takes the bar layout: the frame is
            ' drawn, but the bar only when the value is above 0.
            If iPorcentaje = -1 Then
                Dim aPorcentajesVacio() As Integer = {}
                PintaDegradado(aColores, e, aPorcentajesVacio)
            Else
                PintaDegradado(aColores, e, aPorcentajes)
            End If
        End Sub
        ''' <summary>
        ''' iObjetivo is a percentage of the same track as iPorcentaje, and oColorObjetivo colours a
        ''' fade of up to 20 pixels that ends at that position.
        ''' </summary>
        Public Shared Sub PintaDegradado(ByVal oColor As Color, ByVal e As DataGridViewCellPaintingEventArgs, ByVal iPorcentaje As Integer, ByVal iObjetivo As Integer, ByVal oColorObjetivo As Color)
            Dim aColores As Color() = {oColor, oColorObjetivo}
            Dim aPorcentajes As Integer() = {iPorcentaje, iObjetivo}
            PintaDegradado(aColores, e, aPorcentajes)
        End Sub
        ''' <summary>
        ''' Takes the same arguments, but the private PintaDegradado2 builds no brush for the
        ''' target.
        ''' </summary>
        Public Shared Sub PintaDegradado2(ByVal oColor As Color, ByVal e As DataGridViewCellPaintingEventArgs, ByVal iPorcentaje As Integer, ByVal iObjetivo As Integer, ByVal oColorObjetivo As Color)
            Dim aColores As Color() = {oColor, oColorObjetivo}
            Dim aPorcentajes As Integer() = {iPorcentaje, iObjetivo}
            PintaDegradado2(aColores, e, aPorcentajes)
        End Sub
        ''' <summary>
        ''' The length of aPorcentajes picks the layout: 0 gives a full-cell gradient, 1 a bar, and
        ''' 2 a bar plus a target marker. aColores(1) is read only in the last case.
        ''' </summary>
        Private Shared Sub PintaDegradado(ByVal aColores As Color(), ByVal e As DataGridViewCellPaintingEventArgs, ByVal aPorcentajes As Integer())
            Dim backBrush As LinearGradientBrush = Nothing
            Dim backBrush2 As LinearGradientBrush = Nothing
            Dim backBrush3 As LinearGradientBrush = Nothing

            ' r is the cell moved one pixel up and left, and every later rectangle is an offset
            ' from it.
            Dim r As Rectangle = New Rectangle(e.CellBounds.X - 1, e.CellBounds.Y - 1, e.CellBounds.Width, e.CellBounds.Height)
            Dim r2 As Rectangle
            Dim r3 As Rectangle
            Dim r4 As Rectangle ' background
            Dim r5 As Rectangle

            Dim oColorBarra As Color = aColores(0)
            Try
                ' Primero verifica que los porcentajes no sean mayores que 100
                For i As Integer = 0 To aPorcentajes.Length - 1
                    ' Only the upper bound is capped, and the cap is written back into the
                    ' caller's array.
                    If aPorcentajes(i) > 100 Then aPorcentajes(i) = 100
                Next

                Dim r6 As Rectangle
                Dim porcentaje As Integer = 0
                Dim bPintado As Boolean = False

                If aPorcentajes.Length > 0 Then
                    bPintado = True
                    porcentaje = aPorcentajes(0)
                    If porcentaje > 0 Then
                        ' The track is r.Width-7 pixels wide and starts 4 px in. Adding 0.49
                        ' before rounding pushes most fractions up: a track of 95 at 50% gives
                        ' 47.5+0.49 = 47.99, which rounds to 48. The upper half is half of
                        ' r.Height-8, so a height of 24 gives 8.
                        r2 = New Rectangle(r.X + 4, r.Y + 4, CInt(Math.Round((r.Width - 7) * porcentaje * 0.01 + 0.49, 0)), CInt(Math.Round((r.Height - 8) / 2, 0)))
                        If r2.Width > (r.Width - 7) Then
                            r2.Width = (r.Width - 7)
                        End If
                        ' The lower half starts one pixel above the bottom of the upper half, so
                        ' the halves overlap by one row. With a height of 24 it is 18-8 = 10 high,
                        ' ending at r.Y+21.
                        r3 = New Rectangle(r.X + 4, r2.Bottom - 1, r2.Width, ((r.Height - 6)) - r2.Height)
                        ' The full track is filled white before the bar, so the part beyond the
                        ' percentage stays white.
                        r4 = New Rectangle(r.X + 4, r.Y + 4, r.Width - 7, r.Height - 7)
                        ' The upper half fades from white to the colour at alpha 180, and the
                        ' lower half from the solid colour to alpha 70.
                        backBrush = New LinearGradientBrush(r2, Color.White, Color.FromArgb(180, oColorBarra), LinearGradientMode.Vertical)
                        backBrush2 = New LinearGradientBrush(r3, oColorBarra, Color.FromArgb(70, oColorBarra), LinearGradientMode.Vertical)
                    End If

                    ' Dibuja objetivo
                    If aPorcentajes.Length > 1 Then
                        Dim porcentajeObjetivo As Integer = aPorcentajes(1)
                        ' On a 100-px track, a target of 80 puts the marker's right edge at r.X+84
                        ' and its left at r.X+64. A target of 10 clamps the left edge to r.X+4,
                        ' giving a width of 10.
                        Dim icolorObjetivo As Integer = CInt(Math.Round(r.X + 4 + Math.Round((r.Width - 7) * porcentajeObjetivo * 0.01 + 0.49)))
                        Dim x As Integer = icolorObjetivo - 20
                        If x < r.X + 4 Then x = r.X + 4
                        r5 = New Rectangle(x, r.Y + 2, icolorObjetivo - x, r.Height - 4)
                        ' A target of 0 or below gives a width of zero or less, so no brush is
                        ' built and no marker is drawn. The fade runs from transparent on the left
                        ' to solid at the target.
                        If r5.Width > 0 Then backBrush3 = New LinearGradientBrush(r5, Color.FromArgb(0, aColores(1)), aColores(1), LinearGradientMode.Horizontal)
                    End If
                    ' The frame lies one pixel outside the track and is drawn only in percentage
                    ' mode.
                    r6 = New Rectangle(r.X + 3, r.Y + 3, r.Width - 6, r.Height - 6)
                Else
                    ' Without a percentage, the two halves split the whole cell, so a height of 24
                    ' gives 12 and 12.
                    r2 = New Rectangle(r.X + 1, r.Y + 1, r.Width - 1, CInt(Math.Round(r.Height / 2)))
                    r3 = New Rectangle(r.X + 1, r2.Bottom - 1, r.Width - 1, r.Height - r2.Height)
                    r4 = New Rectangle(r.X + 1, r.Y + 1, r.Width - 1, r.Height)
                    backBrush = New LinearGradientBrush(r2, Color.White, Color.FromArgb(180, oColorBarra), LinearGradientMode.Vertical)
                    backBrush2 = New LinearGradientBrush(r3, oColorBarra, Color.FromArgb(70, oColorBarra), LinearGradientMode.Vertical)
                End If

                ' Drawing order matters: the background, with selection colours, comes first, then
                ' the bar, then the content, so text stays on top, and the border last.
                e.PaintBackground(e.CellBounds, True)
                ' When the percentage is 0 or below, only this frame appears, because backBrush
                ' stays Nothing.
                If bPintado Then e.Graphics.DrawRectangle(Pens.DimGray, r6)

                If backBrush IsNot Nothing Then
                    e.Graphics.FillRectangle(Brushes.White, r4)
                    e.Graphics.FillRectangle(backBrush, r2)
                    e.Graphics.FillRectangle(backBrush2, r3)
                End If

                If backBrush3 IsNot Nothing Then e.Graphics.FillRectangle(backBrush3, r5)

                e.PaintContent(r)
                e.Paint(r, DataGridViewPaintParts.Border)

                ' This is reached only when painting succeeded; after an exception Handled stays
                ' False and the grid paints the cell itself.
                e.Handled = True

            Catch oError As Exception
                ' Toca el error sin hacer nada
                Debug.Print(oError.Message)
            Finally
                ' The brushes are released whether painting finished or threw.
                If backBrush IsNot Nothing Then
                    backBrush.Dispose()
                    backBrush = Nothing
                End If
                If backBrush2 IsNot Nothing Then
                    backBrush2.Dispose()
                    backBrush2 = Nothing
                End If
                If backBrush3 IsNot Nothing Then
                    backBrush3.Dispose()
                    backBrush3 = Nothing
                End If
            End Try
        End Sub
        ''' <summary>
        ''' Follows the same steps as PintaDegradado, so its rectangle arithmetic and worked numbers
        ''' apply here too.
        ''' </summary>
        Private Shared Sub PintaDegradado2(ByVal aColores As Color(), ByVal e As DataGridViewCellPaintingEventArgs, ByVal aPorcentajes As Integer())
            Dim backBrush As LinearGradientBrush = Nothing
            Dim backBrush2 As LinearGradientBrush = Nothing
            Dim backBrush3 As LinearGradientBrush = Nothing

            Dim r As Rectangle = New Rectangle(e.CellBounds.X - 1, e.CellBounds.Y - 1, e.CellBounds.Width, e.CellBounds.Height)
            Dim r2 As Rectangle
            Dim r3 As Rectangle
            Dim r4 As Rectangle ' background
            Dim r5 As Rectangle

            Dim oColorBarra As Color = aColores(0)
            Try
                ' Primero verifica que los porcentajes no sean mayores que 100
                For i As Integer = 0 To aPorcentajes.Length - 1
                    If aPorcentajes(i) > 100 Then aPorcentajes(i) = 100
                Next

                Dim r6 As Rectangle
                Dim porcentaje As Integer = 0
                Dim bPintado As Boolean = False

                If aPorcentajes.Length > 0 Then
                    bPintado = True
                    porcentaje = aPorcentajes(0)
                    If porcentaje > 0 Then
                        r2 = New Rectangle(r.X + 4, r.Y + 4, CInt(Math.Round((r.Width - 7) * porcentaje * 0.01 + 0.49, 0)), CInt(Math.Round((r.Height - 8) / 2, 0)))
                        If r2.Width > (r.Width - 7) Then
                            r2.Width = (r.Width - 7)
                        End If
                        r3 = New Rectangle(r.X + 4, r2.Bottom - 1, r2.Width, ((r.Height - 6)) - r2.Height)
                        r4 = New Rectangle(r.X + 4, r.Y + 4, r.Width - 7, r.Height - 7)
                        backBrush = New LinearGradientBrush(r2, Color.White, Color.FromArgb(180, oColorBarra), LinearGradientMode.Vertical)
                        backBrush2 = New LinearGradientBrush(r3, oColorBarra, Color.FromArgb(70, oColorBarra), LinearGradientMode.Vertical)
                    End If
                    ' The marker rectangle is computed as in PintaDegradado, but no brush is
                    ' created for it, so backBrush3 stays Nothing.
                    If aPorcentajes.Length > 1 Then
                        Dim porcentajeObjetivo As Integer = aPorcentajes(1)
                        Dim icolorObjetivo As Integer = CInt(Math.Round(r.X + 4 + Math.Round((r.Width - 7) * porcentajeObjetivo * 0.01 + 0.49)))
                        Dim x As Integer = icolorObjetivo - 20
                        If x < r.X + 4 Then x = r.X + 4
                        r5 = New Rectangle(x, r.Y + 2, icolorObjetivo - x, r.Height - 4)
                    End If
                    r6 = New Rectangle(r.X + 3, r.Y + 3, r.Width - 6, r.Height - 6)
                Else
                    r2 = New Rectangle(r.X + 1, r.Y + 1, r.Width - 1, CInt(Math.Round(r.Height / 2)))
                    r3 = New Rectangle(r.X + 1, r2.Bottom - 1, r.Width - 1, r.Height - r2.Height)
                    r4 = New Rectangle(r.X + 1, r.Y + 1, r.Width - 1, r.Height)
                    backBrush = New LinearGradientBrush(r2, Color.White, Color.FromArgb(180, oColorBarra), LinearGradientMode.Vertical)
                    backBrush2 = New LinearGradientBrush(r3, oColorBarra, Color.FromArgb(70, oColorBarra), LinearGradientMode.Vertical)
                End If

                e.PaintBackground(e.CellBounds, True)
                If bPintado Then e.Graphics.DrawRectangle(Pens.DimGray, r6)

                If backBrush IsNot Nothing Then
                    e.Graphics.FillRectangle(Brushes.White, r4)
                    e.Graphics.FillRectangle(backBrush, r2)
                    e.Graphics.FillRectangle(backBrush2, r3)
                End If

                If backBrush3 IsNot Nothing Then e.Graphics.FillRectangle(backBrush3, r5)

                e.PaintContent(r)
                e.Paint(r, DataGridViewPaintParts.Border)

                e.Handled = True

            Catch oError As Exception
                ' Toca el error sin hacer nada
                Debug.Print(oError.Message)
            Finally
                If backBrush IsNot Nothing Then
                    backBrush.Dispose()
                    backBrush = Nothing
                End If
                If backBrush2 IsNot Nothing Then
                    backBrush2.Dispose()
                    backBrush2 = Nothing
                End If
                If backBrush3 IsNot Nothing Then
                    backBrush3.Dispose()
                    backBrush3 = Nothing
                End If
            End Try
        End Sub
    End Class


End Module
