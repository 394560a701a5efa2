''' <summary>
''' Checks Form1 two ways: it launches the compiled assembly under mono and requires the process to
''' still be running after four seconds, and it renders the panel found by name before and after a
''' click on Button1, then compares single pixels. Render supplies both bitmaps.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub StartKeepsProgramRunning()
        Dim exe As String = GetType(WindowsApplication1.Form1).Assembly.Location
        Using program As Process = Process.Start("mono", """" & exe & """")
            Dim exited As Boolean = program.WaitForExit(4000)
            ' Kill a process that is still running so it does not outlive the test; exited stays
            ' false, which the assertion requires.
            If Not exited Then program.Kill()
            Assert.False(exited, "the program ended on its own")
        End Using
    End Sub

    <Fact>
    Public Sub Button1DrawsPanelEdges()
        Using form As New WindowsApplication1.Form1()
            form.Show()
            Dim panel As Control = form.Controls.Find("MyPanel", True)(0)
            Dim button As Button = CType(form.Controls.Find("Button1", True)(0), Button)

            Using before As Bitmap = Render(panel)
                ' (0,50) lies on the left edge and (50,0) on the top edge, so neither edge may be
                ' black before the click.
                Assert.NotEqual(Color.Black.ToArgb(), before.GetPixel(0, 50).ToArgb())
                Assert.NotEqual(Color.Black.ToArgb(), before.GetPixel(50, 0).ToArgb())
            End Using

            button.PerformClick()

            Using after As Bitmap = Render(panel)
                Assert.Equal(Color.Black.ToArgb(), after.GetPixel(0, 50).ToArgb())
                Assert.Equal(Color.Black.ToArgb(), after.GetPixel(50, 0).ToArgb())
                ' (5,80) is just inside the left edge, so a panel filled entirely black fails
                ' here.
                Assert.NotEqual(Color.Black.ToArgb(), after.GetPixel(5, 80).ToArgb())
            End Using
        End Using
    End Sub

    Private Function Render(ByVal panel As Control) As Bitmap
        Dim image As New Bitmap(panel.Width, panel.Height)
        panel.DrawToBitmap(image, New Rectangle(0, 0, panel.Width, panel.Height))
        Return image
    End Function

End Class
