''' <summary>
''' A button click walks MyPanel's control tree and gives each container that directly holds a
''' CheckBox a Paint handler that draws a black rectangle, then forces a repaint.
''' </summary>
Public Class Form1

    Declare Function GetDesktopWindow Lib "user32" () As Integer
    Declare Function GetWindowDC Lib "user32" (ByVal hwnd As Integer) As Integer

    Private Sub PaintCon(ByVal Con As Control)

        For Each ctr As Control In Con.Controls
            If ctr.Controls.Count > 0 Then
                PaintCon(ctr)
            Else
                If ctr.GetType.ToString.ToLower = "system.windows.forms.checkbox" Then
                    ' Removing before adding keeps one handler per container, even when it has
                    ' several CheckBoxes or the button is clicked repeatedly.
                    RemoveHandler Con.Paint, AddressOf ConPaint
                    AddHandler Con.Paint, AddressOf ConPaint
                    Con.Invalidate()
                End If

            End If
        Next

    End Sub

    Private Sub ConPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

        Dim ctr As Control = CType(sender, Control)
        ' The sender is the container; its location, relative to its own parent, is mapped to
        ' screen and then to MyPanel client coordinates.
        Dim rect As New Rectangle(MyPanel.PointToClient(ctr.Parent.PointToScreen(ctr.Location)), ctr.Size)

        e.Graphics.DrawRectangle(Pens.Black, rect)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        PaintCon(MyPanel)

    End Sub
End Class
