' Drives the program as a user does, under the test run's display: shows Form1, presses its own
' buttons and reads the picture box back from the screen. The images are the blank placeholders.
' One class, so that no two windows are on the screen at once.
Public Class BoardTests
    Shared ReadOnly Light As Color = Color.FromArgb(&HF0, &HD9, &HB5)
    Shared ReadOnly Dark As Color = Color.FromArgb(&HB5, &H88, &H63)
    Shared ReadOnly White As Color = Color.FromArgb(255, 255, 255)
    Shared ReadOnly Black As Color = Color.FromArgb(0, 0, 0)
    Shared ReadOnly Label As Color = Color.FromArgb(&HC0, &HC0, &HC0)

    ' Presses the buttons in order and returns what the picture box shows.
    Shared Function Press(ParamArray buttons() As String) As Bitmap
        Using form As New Шахматы.Form1
            form.Show()
            For k = 1 To 20
                Application.DoEvents()
                Threading.Thread.Sleep(25)
            Next
            For Each name In buttons
                CType(form.Controls(name), Button).PerformClick()
            Next
            Dim box = form.Controls("PictureBox1")
            Dim shot As New Bitmap(box.Width, box.Height)
            Using g = Graphics.FromImage(shot)
                g.CopyFromScreen(box.PointToScreen(Point.Empty), Point.Empty, shot.Size)
            End Using
            Return shot
        End Using
    End Function

    ' The colour at the centre of column i, row j: column 0 = a, row 0 = rank 8.
    Shared Function Cell(shot As Bitmap, i As Integer, j As Integer) As Color
        Dim c = shot.GetPixel(CInt((i + 0.5) * shot.Width / 9), CInt((j + 0.5) * shot.Height / 9))
        Return Color.FromArgb(c.R, c.G, c.B)
    End Function

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim exe = New Uri(GetType(Шахматы.Form1).Assembly.CodeBase).LocalPath
        Using program = Process.Start("mono", """" & exe & """")
            Threading.Thread.Sleep(5000)
            Dim running = Not program.HasExited
            If running Then program.Kill()
            Assert.True(running)
        End Using
    End Sub

    <Fact>
    Public Sub Button1DrawsTheBoardAndTheGrid()
        ' Before it, the other buttons draw nothing and the program goes on.
        Dim before = Press("Button2", "Button3", "Button4", "Button5", "Button6", "Button7", "Button8")
        Assert.NotEqual(White, Cell(before, 4, 4))
        Dim shot = Press("Button1")
        Assert.Equal(Light, Cell(shot, 0, 0))
        Assert.Equal(Light, Cell(shot, 7, 7))
        Assert.Equal(Dark, Cell(shot, 1, 0))
        Assert.Equal(Dark, Cell(shot, 0, 7))
        ' The horizontal grid lines cross the label column to the box's right edge.
        Dim line = shot.GetPixel(shot.Width - 8, CInt(4 * shot.Height / 9))
        Assert.True(line.B > line.R + 40, line.ToString())
    End Sub

    <Fact>
    Public Sub Button2DrawsTheLabels()
        Dim shot = Press("Button1", "Button2")
        For k = 0 To 7
            Assert.Equal(Label, Cell(shot, k, 8))
            Assert.Equal(Label, Cell(shot, 8, k))
        Next
        Assert.Equal(Light, Cell(shot, 8, 8))
    End Sub

    <Fact>
    Public Sub Button3DrawsThePawns()
        Dim shot = Press("Button1", "Button3")
        For i = 0 To 7
            Assert.Equal(Black, Cell(shot, i, 1))
            Assert.Equal(White, Cell(shot, i, 6))
        Next
    End Sub

    ' Black pieces on rank 8 and white ones on rank 1, in the given columns.
    Shared Sub AssertPieces(shot As Bitmap, ParamArray columns() As Integer)
        For Each i In columns
            Assert.Equal(Black, Cell(shot, i, 0))
            Assert.Equal(White, Cell(shot, i, 7))
        Next
    End Sub

    <Fact>
    Public Sub Button4DrawsQueensAndKings()
        AssertPieces(Press("Button1", "Button4"), 3, 4)
    End Sub

    <Fact>
    Public Sub Button5DrawsTheRooks()
        AssertPieces(Press("Button1", "Button5"), 0, 7)
    End Sub

    <Fact>
    Public Sub Button6DrawsTheKnights()
        AssertPieces(Press("Button1", "Button6"), 1, 6)
    End Sub

    <Fact>
    Public Sub Button7DrawsTheBishops()
        AssertPieces(Press("Button1", "Button7"), 2, 5)
    End Sub

    <Fact>
    Public Sub Button8MovesThePawnFromE2ToE4()
        Dim shot = Press("Button1", "Button3", "Button8")
        Assert.Equal(Light, Cell(shot, 4, 6))
        Assert.Equal(White, Cell(shot, 4, 4))
    End Sub
End Class
