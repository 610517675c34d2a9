Public Class Form2
    ''' <summary>
    ''' Each theme button is painted in its colour, which becomes the main window's BackColor. The
    ''' window stays open for another choice.
    ''' </summary>
    Private Sub Tema_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click
        Form1.BackColor = CType(sender, Button).BackColor
    End Sub
End Class
