''' <summary>
''' Implements a four-function calculator form. Digit buttons build the current number as text in
''' TextBox1. An operator button parses that text into sayi1, records the operation in isaret and
''' clears the box. The equals button then parses the box into sayi2, computes sonuc and shows the
''' whole expression in Label1. These fields are shared by the handlers, so an operator must be
''' pressed before equals for sayi1 to hold the first operand; the result is written back to the box
''' so it can become the next first operand.
''' </summary>
Public Class Form1
    Dim isaeret As String
    Dim sayi1, sayi2, sonuc, modsonuc As Double
    Dim isaret As String
    Private Sub Bir_Click(sender As Object, e As EventArgs) Handles Bir.Click
        ' A lone "0" is replaced rather than extended, so pressing 1 on "0" gives "1" and not
        ' "01"; the other digit handlers follow the same pattern.
        If TextBox1.Text = "0" Then
            TextBox1.Text = "1"
        Else
            TextBox1.Text = TextBox1.Text + "1"
        End If
    End Sub

    Private Sub İki_Click(sender As Object, e As EventArgs) Handles İki.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "2"
        Else
            TextBox1.Text = TextBox1.Text + "2"
        End If
    End Sub

    Private Sub Üç_Click(sender As Object, e As EventArgs) Handles Üç.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "3"
        Else
            TextBox1.Text = TextBox1.Text + "3"
        End If
    End Sub

    Private Sub Dört_Click(sender As Object, e As EventArgs) Handles Dört.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "4"
        Else
            TextBox1.Text = TextBox1.Text + "4"
        End If
    End Sub

    Private Sub Beş_Click(sender As Object, e As EventArgs) Handles Beş.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "5"
        Else
            TextBox1.Text = TextBox1.Text + "5"
        End If
    End Sub

    Private Sub Altı_Click(sender As Object, e As EventArgs) Handles Altı.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "6"
        Else
            TextBox1.Text = TextBox1.Text + "6"
        End If
    End Sub

    Private Sub Yedi_Click(sender As Object, e As EventArgs) Handles Yedi.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "7"
        Else
            TextBox1.Text = TextBox1.Text + "7"
        End If
    End Sub

    Private Sub Sekiz_Click(sender As Object, e As EventArgs) Handles Sekiz.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "8"
        Else
            TextBox1.Text = TextBox1.Text + "8"
        End If
    End Sub

    Private Sub Artı_Click(sender As Object, e As EventArgs) Handles Artı.Click
        isaret = "arti"
        ' An empty box, such as the one left by a previous operator press, keeps the first operand.
        If TextBox1.Text <> "" Then sayi1 = CDbl(TextBox1.Text)
        Label1.Text = sayi1 & " + "

        ' Clearing the box makes room for the second operand. Multiply and divide stay disabled
        ' until equals or the comma button enables them again. Plus and minus can still be pressed
        ' to change the pending operator, and an empty box keeps sayi1.
        TextBox1.Text = ""
        Çarpı.Enabled = False
        Bölme.Enabled = False
    End Sub

    Private Sub Eksi_Click(sender As Object, e As EventArgs) Handles Eksi.Click
        isaret = "eksi"
        If TextBox1.Text <> "" Then sayi1 = CDbl(TextBox1.Text)
        Label1.Text = sayi1 & " - "

        TextBox1.Text = ""
        Çarpı.Enabled = False
        Bölme.Enabled = False

    End Sub

    Private Sub Çarpı_Click(sender As Object, e As EventArgs) Handles Çarpı.Click
        isaret = "çarpı"
        If TextBox1.Text <> "" Then sayi1 = CDbl(TextBox1.Text)
        Label1.Text = sayi1 & " * "

        TextBox1.Text = ""
        Çarpı.Enabled = False
        Bölme.Enabled = False
    End Sub

    Private Sub Bölme_Click(sender As Object, e As EventArgs) Handles Bölme.Click
        isaret = "bölme"
        If TextBox1.Text <> "" Then sayi1 = CDbl(TextBox1.Text)
        Label1.Text = sayi1 & " / "

        TextBox1.Text = ""
        Çarpı.Enabled = False
        Bölme.Enabled = False
    End Sub

    Private Sub Eşittir_Click(sender As Object, e As EventArgs) Handles Eşittir.Click
        Çarpı.Enabled = True
        Bölme.Enabled = True

        ' If nothing was typed after the operator, sayi2 keeps its previous value. For example,
        ' after 2 + 3 = the box holds 5; pressing equals again reads 5 into sayi2, and because
        ' sayi1 is still 2 the result is 2 + 5 = 7.
        If TextBox1.Text <> "" Then sayi2 = CDbl(TextBox1.Text)

        If isaret = "arti" Then
            sonuc = sayi1 + sayi2
            Label1.Text = sayi1 & " + " & sayi2 & " = " & sonuc
            TextBox1.Text = ""

        ElseIf isaret = "eksi" Then
            sonuc = sayi1 - sayi2
            Label1.Text = sayi1 & " - " & sayi2 & " = " & sonuc
            TextBox1.Text = ""

        ElseIf isaret = "çarpı" Then
            sonuc = sayi1 * sayi2
            Label1.Text = sayi1 & " * " & sayi2 & " = " & sonuc
            TextBox1.Text = ""

        ElseIf isaret = "bölme" Then
            sonuc = sayi1 / sayi2
            ' Mod on Double keeps a fractional remainder, so 7 / 2 shows 3,5 with remainder 1, and
            ' 7,5 / 2 shows remainder 1,5.
            modsonuc = sayi1 Mod sayi2
            Label1.Text = sayi1 & " / " & sayi2 & " = " & sonuc & vbCrLf & "Kalan: " & modsonuc
            TextBox1.Text = ""
        End If
        ' The result overwrites the box that each branch cleared, so the next operator press takes
        ' it as sayi1. If no operator is recognised, the previous sonuc is shown.
        TextBox1.Text = sonuc


    End Sub

    Private Sub Virgül_Click(sender As Object, e As EventArgs) Handles Virgül.Click
        ' This local shadows the field of the same name, so adding a comma never changes the
        ' stored first operand.
        Dim sayi1 As Double
        If TextBox1.Text <> "" Then sayi1 = CDbl(TextBox1.Text)

        ' The round trip through CDbl normalises the text, so "007" becomes "7," and an empty box
        ' "0,"; a number that already has a fraction gets no second comma.
        TextBox1.Text = sayi1 & If(Int(sayi1) = sayi1, ",", "")

        Çarpı.Enabled = True
        Bölme.Enabled = True

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Yarı2_Click(sender As Object, e As EventArgs) Handles Yarı2.Click
        ' The fraction is kept, so 5,5 shows as 2,75; an empty box halves as 0.
        Dim a As Double
        If TextBox1.Text <> "" Then a = CDbl(TextBox1.Text)
        TextBox1.Text = a / 2
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Sil_Click(sender As Object, e As EventArgs) Handles Sil.Click
        TextBox1.Text = ""
        ' Resets both operands and both results to zero and clears the display; isaret is left as
        ' it was.
        sayi1 = 0
        Label1.Text = ""
        sayi2 = 0
        sonuc = 0
        modsonuc = 0

    End Sub

    Private Sub Temalar_Click(sender As Object, e As EventArgs) Handles Temalar.Click
        Form2.Show()
    End Sub

    Private Sub Yardım_Click(sender As Object, e As EventArgs) Handles Yardım.Click
        Form3.Show()
    End Sub

    Private Sub Sıfır_Click(sender As Object, e As EventArgs) Handles Sıfır.Click
        ' Keeping a lone "0" as it is avoids leading zeros such as "00".
        If TextBox1.Text = "0" Then
            TextBox1.Text = "0"
        Else
            TextBox1.Text = TextBox1.Text + "0"
        End If
    End Sub

    Private Sub WindowControlBox_MouseDown(sender As Object, e As MouseEventArgs) Handles ToolStrip1.MouseDown
        ' Only a left-button press is handled. The toolbar's mouse capture is released before the
        ' message is passed to the form's default window procedure, so that procedure can take
        ' over the mouse.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ToolStrip1.Capture = False
            Dim msg As Message

            msg = Message.Create(Me.Handle, &HA1, New IntPtr(2), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Close()

    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Dokuz_Click(sender As Object, e As EventArgs) Handles Dokuz.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "9"
        Else
            TextBox1.Text = TextBox1.Text + "9"
        End If
    End Sub

    Private Sub Pi_Click(sender As Object, e As EventArgs) Handles Pi.Click
        ' Replaces the box contents instead of appending, so any digits already typed are
        ' discarded. The text follows the current culture's formatting of Math.PI.
        TextBox1.Text = CStr(Math.PI)
    End Sub

    Private Sub Panel7_Paint(sender As Object, e As PaintEventArgs)
        If TextBox1.Text = "0" Then
            TextBox1.Text = "9"
        Else
            TextBox1.Text = TextBox1.Text + "9"
        End If
    End Sub
End Class
