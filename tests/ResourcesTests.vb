Imports System.Drawing
Imports System.Globalization
Imports Xunit

Public Class ResourcesTests

    ''' <summary>
    ''' Gathers all sixteen bitmaps through their generated properties, so both tests check the same
    ''' set.
    ''' </summary>
    Private Shared Function AllBitmaps() As Bitmap()
        Return {My.Resources.cat_drawing_5, My.Resources.color_gradient, My.Resources.draw_ellipse, My.Resources.draw_eraser,
                My.Resources.draw_line, My.Resources.draw_line1, My.Resources.draw_path, My.Resources.draw_polyline,
                My.Resources.how_to_draw_buildings_10, My.Resources.howtodrawcartoondog1_finished, My.Resources.paintcan,
                My.Resources.pencil, My.Resources.shape_flip_horizontal, My.Resources.shape_move_front,
                My.Resources.shape_square, My.Resources.yookoo6_uibg}
    End Function

    <Fact>
    Public Sub EachPropertyReturnsItsBitmapThroughTheOneResourceManager()
        ' Two reads of ResourceManager must give back one cached instance.
        Assert.Same(My.Resources.ResourceManager, My.Resources.ResourceManager)
        For Each bitmap In AllBitmaps()
            Assert.NotNull(bitmap)
            ' A positive size shows each image actually decoded, not just that an object came
            ' back.
            Assert.True(bitmap.Width > 0 AndAlso bitmap.Height > 0)
        Next
    End Sub

    <Fact>
    Public Sub ACultureWithoutResourcesFallsBackToTheNeutralOnes()
        ' Culture is shared state: every later property read looks up fr-FR first, and the test
        ' expects fallback to still yield each bitmap.
        My.Resources.Culture = New CultureInfo("fr-FR")
        Try
            Assert.All(AllBitmaps(), Sub(bitmap) Assert.NotNull(bitmap))
        Finally
            ' Reset in Finally so a failed assertion cannot leave fr-FR set for other tests.
            My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
