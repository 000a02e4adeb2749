''' <summary>
''' Draws a checkered 8 by 8 board with row and column labels onto PictureBox1, using images loaded
''' from the project resources when the form loads. Button1 must be clicked first: it splits the box
''' into a 9 by 9 grid, sets the cell sizes h1 and h2 and creates the shared Graphics gr. Until then
''' gr is Nothing and every other button returns at once. The other buttons each place a fixed set
''' of images at fixed cells, found as column * h1 and row * h2. No board state is kept, so each
''' button only paints over whatever is already on screen.
''' </summary>
Public Class Form1
    Dim Picture2
    ''' <summary>
    ''' These undeclared-type fields are Object, so each DrawImage call that passes one picks its
    ''' overload by late binding at run time; all of them stay Nothing until Form1_Load fills them.
    ''' </summary>
    Dim PicП_Ч_П_Ч, PicП_Ч_П_Б, PicП_Б_П_Б, PicП_Б_П_Ч
    Dim Pic_black, PicЛ_Ч_П_Ч, PicЛ_Ч_П_Б, PicЛ_Б_П_Ч, PicЛ_Б_П_Б
    Dim PicК_Ч_П_Б, PicК_Ч_П_Ч, PicК_Б_П_Б, PicК_Б_П_Ч, PicС_Ч_П_Ч
    Dim PicС_Ч_П_Б, PicС_Б_П_Ч, PicС_Б_П_Б, PicКр_Ч, PicКр_Б, PicФ_Б
    Dim PicФ_Ч, PicA, PicB, PicC, PicE, Pic_white, PicD, PicF, PicG, PicH
    Dim Pic1, Pic2, Pic3, Pic4, Pic5, Pic6, Pic7, Pic8
    Dim pen1 As New Pen(Color.Brown)
    Dim penf As New Pen(Color.Black)

    ''' <summary>
    ''' w and s are the box width and height. h1 and h2 are one ninth of each, because the grid has
    ''' one extra column and row for the labels. For example, a 450 pixel wide box gives h1 = 50.
    ''' </summary>
    Dim w, h1, s, h2 As Single
    Dim x1, y1, x2, y2 As Integer
    ''' <summary>
    ''' These loop counters are fields, so every handler that loops shares them.
    ''' </summary>
    Dim i, j As Integer
    Dim gr As Graphics
    Dim d1 As DateTime = DateTime.Now
    ''' <summary>
    ''' Sets the cell size and the Graphics that every other button draws with, so it has to run
    ''' first; until then gr is Nothing and the other buttons draw nothing. Drawing through
    ''' CreateGraphics is not kept when the picture box repaints.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        w = PictureBox1.Width
        s = PictureBox1.Height
        h1 = w / 9
        h2 = s / 9
        ' Disposes the previous Graphics before replacing it, so clicking Button1 again does not
        ' hold on to the old one.
        If gr IsNot Nothing Then gr.Dispose()
        gr = PictureBox1.CreateGraphics()
        pen1.Width = 2
        ' Lines sit at 0, h1, … 8 * h1, so the ninth column, which holds the labels, has no line
        ' on its right edge.
        For i = 0 To 8
            gr.DrawLine(Pens.Blue, i * h1, 0, i * h1, s)
        Next
        For j = 0 To 8
            gr.DrawLine(Pens.Blue, 0, j * h2, w, j * h2)
        Next
        For i = 0 To 7
            For j = 0 To 7
                ' And binds tighter than Or, so a cell is dark exactly when i + j is odd. Cell
                ' (0,0) at the top left is light, and (1,0) is dark.
                If i Mod 2 = 1 And j Mod 2 = 0 Or i Mod 2 = 0 And j Mod 2 = 1 Then
                    gr.DrawImage(Pic_black, i * h1, j * h2, h1, h2)
                Else
                    gr.DrawImage(Pic_white, i * h1, j * h2, h1, h2)
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Runs before the form is shown, so the images are in place by the time any button can draw
    ''' them.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Pic_white = My.Resources.белое_поле : Pic_black = My.Resources.черное_поле
        PicП_Ч_П_Ч = My.Resources.пешка_ч_п_ч : PicП_Ч_П_Б = My.Resources.пешка_ч_п_б : PicП_Б_П_Ч = My.Resources.пешка_б_п_ч
        PicП_Б_П_Б = My.Resources.пешка_б_п_б
        PicЛ_Ч_П_Ч = My.Resources.ладья_ч_п_ч
        PicЛ_Ч_П_Б = My.Resources.ладья_ч_п_б : PicЛ_Б_П_Ч = My.Resources.ладья_б_п_ч : PicЛ_Б_П_Б = My.Resources.ладья_б_п_б
        PicК_Ч_П_Ч = My.Resources.конь_ч_п_ч : PicК_Ч_П_Б = My.Resources.конь_ч_п_б : PicК_Б_П_Ч = My.Resources.конь_б_п_ч
        PicК_Б_П_Б = My.Resources.конь_б_п_б
        PicС_Ч_П_Ч = My.Resources.слон_ч_п_ч : PicС_Ч_П_Б = My.Resources.слон_ч_п_б : PicС_Б_П_Ч = My.Resources.слон_б_п_ч
        PicС_Б_П_Б = My.Resources.слон_б_п_б
        PicКр_Б = My.Resources.король_б : PicКр_Ч = My.Resources.король_ч
        PicФ_Б = My.Resources.ферзь_б : PicФ_Ч = My.Resources.ферзь_ч
        Pic8 = My.Resources.x8 : PicA = My.Resources.a : PicB = My.Resources.b : PicC = My.Resources.c : PicD = My.Resources.d
        PicE = My.Resources.e : PicF = My.Resources.f : PicG = My.Resources.g : PicH = My.Resources.h
        Pic1 = My.Resources.x1 : Pic2 = My.Resources.x2 : Pic3 = My.Resources.x3 : Pic4 = My.Resources.x4
        Pic5 = My.Resources.x5 : Pic6 = My.Resources.x6 : Pic7 = My.Resources.x7
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If gr Is Nothing Then Exit Sub
        ' Letter labels go in row 8, since s - h2 = 8 * h2, under columns 0 to 7. Each is inset
        ' one pixel per side: with h1 = 50, PicB spans x 51 to 99.
        gr.DrawImage(PicA, 1, s - h2 + 1, h1 - 2, h2 - 2)
        gr.DrawImage(PicB, h1 + 1, s - h2 + 1, h1 - 2, h2 - 2)
        gr.DrawImage(PicC, 2 * h1 + 1, s - h2 + 1, h1 - 2, h2 - 2)
        gr.DrawImage(PicD, 3 * h1 + 1, s - h2 + 1, h1 - 2, h2 - 2)
        gr.DrawImage(PicE, 4 * h1 + 1, s - h2 + 1, h1 - 2, h2 - 2)
        gr.DrawImage(PicF, 5 * h1 + 1, s - h2 + 1, h1 - 2, h2 - 2)
        gr.DrawImage(PicG, 6 * h1 + 1, s - h2 + 1, h1 - 2, h2 - 2)
        gr.DrawImage(PicH, 7 * h1 + 1, s - h2 + 1, h1 - 2, h2 - 2)
        ' Digit labels fill column 8 from the bottom up, Pic1 at row 7 and Pic8 at row 0. The
        ' corner cell (8,8) gets the light image.
        gr.DrawImage(Pic1, 8 * h1 + 1, 7 * h2 + 1, h1 - 2, h2 - 2)
        gr.DrawImage(Pic2, 8 * h1 + 1, 6 * h2 + 1, h1 - 2, h2 - 2)
        gr.DrawImage(Pic3, 8 * h1 + 1, 5 * h2 + 1, h1 - 2, h2 - 2)
        gr.DrawImage(Pic4, 8 * h1 + 1, 4 * h2 + 1, h1 - 2, h2 - 2)
        gr.DrawImage(Pic5, 8 * h1 + 1, 3 * h2 + 1, h1 - 2, h2 - 2)
        gr.DrawImage(Pic6, 8 * h1 + 1, 2 * h2 + 1, h1 - 2, h2 - 2)
        gr.DrawImage(Pic7, 8 * h1 + 1, 1 * h2 + 1, h1 - 2, h2 - 2)
        gr.DrawImage(Pic8, 8 * h1 + 1, 1, h1 - 2, h2 - 2)
        gr.DrawImage(Pic_white, 8 * h1 + 1, 8 * h2 + 1, h1 - 2, h2 - 2)
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If gr Is Nothing Then Exit Sub
        ' The image for each cell is chosen by column parity to match Button1's colouring: in row
        ' 1 the even columns are dark, and in row 6 the odd columns are dark. Height h2 - 1 lets
        ' the image reach down to the next grid line.
        For i = 0 To 7
            If i Mod 2 = 0 Then
                gr.DrawImage(PicП_Ч_П_Ч, i * h1 + 1, h2 + 1, h1 - 2, h2 - 1)
            Else
                gr.DrawImage(PicП_Ч_П_Б, i * h1 + 1, h2 + 1, h1 - 2, h2 - 1)
            End If
        Next
        For i = 0 To 7
            If i Mod 2 = 1 Then
                gr.DrawImage(PicП_Б_П_Ч, i * h1 + 1, 6 * h2 + 1, h1 - 2, h2 - 1)
            Else
                gr.DrawImage(PicП_Б_П_Б, i * h1 + 1, 6 * h2 + 1, h1 - 2, h2 - 1)
            End If
        Next
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If gr Is Nothing Then Exit Sub
        ' Both images go in columns 3 and 4, in rows 0 and 7. Images in row 0 start at y = 1
        ' instead of 0 * h2 + 1.
        gr.DrawImage(PicКр_Ч, 4 * h1 + 1, 1, h1 - 2, h2 - 1)
        gr.DrawImage(PicКр_Б, 4 * h1 + 1, 7 * h2 + 1, h1 - 2, h2 - 1)
        gr.DrawImage(PicФ_Б, 3 * h1 + 1, 7 * h2 + 1, h1 - 2, h2 - 1)
        gr.DrawImage(PicФ_Ч, 3 * h1 + 1, 1, h1 - 2, h2 - 1)
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If gr Is Nothing Then Exit Sub
        ' Fills the four corner cells of the 8 by 8 area.
        gr.DrawImage(PicЛ_Ч_П_Б, 1, 1, h1 - 2, h2 - 1)
        gr.DrawImage(PicЛ_Ч_П_Ч, 7 * h1 + 1, 1, h1 - 2, h2 - 1)
        gr.DrawImage(PicЛ_Б_П_Ч, 1, 7 * h2 + 1, h1 - 2, h2 - 1)
        gr.DrawImage(PicЛ_Б_П_Б, 7 * h1 + 1, 7 * h2 + 1, h1 - 2, h2 - 1)
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If gr Is Nothing Then Exit Sub
        ' Uses columns 1 and 6 in rows 0 and 7.
        gr.DrawImage(PicК_Ч_П_Б, 6 * h1 + 1, 1, h1 - 2, h2 - 1)
        gr.DrawImage(PicК_Б_П_Ч, 6 * h1 + 1, 7 * h2 + 1, h1 - 2, h2 - 1)
        gr.DrawImage(PicК_Б_П_Б, h1 + 1, 7 * h2 + 1, h1 - 2, h2 - 1)
        gr.DrawImage(PicК_Ч_П_Ч, h1 + 1, 1, h1 - 2, h2 - 1)
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If gr Is Nothing Then Exit Sub
        ' Uses columns 2 and 5 in rows 0 and 7.
        gr.DrawImage(PicС_Ч_П_Б, 2 * h1 + 1, 1, h1 - 2, h2 - 1)
        gr.DrawImage(PicС_Ч_П_Ч, 5 * h1 + 1, 1, h1 - 2, h2 - 1)
        gr.DrawImage(PicС_Б_П_Ч, 2 * h1 + 1, 7 * h2 + 1, h1 - 2, h2 - 1)
        gr.DrawImage(PicС_Б_П_Б, 5 * h1 + 1, 7 * h2 + 1, h1 - 2, h2 - 1)
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If gr Is Nothing Then Exit Sub
        ' Repaints the light cell (4,6) at full size, covering what Button3 drew there. It then
        ' draws the image Button3 used for that cell two rows up, at the light cell (4,4).
        gr.DrawImage(Pic_white, 4 * h1, 6 * h2, h1, h2)
        gr.DrawImage(PicП_Б_П_Б, 4 * h1 + 1, 4 * h2 + 1, h1 - 2, h2 - 1)
    End Sub
End Class
