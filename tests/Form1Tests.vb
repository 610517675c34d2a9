''' <summary>
''' Drives the calculator's main window through its buttons and checks what the display box and
''' label show. Every test starts from AnaPencere, which discards the previous default Form1 so no
''' display or stored operands carry over, and usually shows the new one. Bas then clicks buttons in
''' the order given, so each sequence reads like keystrokes. The tests cover digit entry, chained
''' operators with results carried forward, division by zero, the comma, halving, pi, clearing, the
''' toolbar, and the theme and help windows. One test instead launches the built program as a
''' separate process.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' The main window as the program makes it: the default instance of Form1, made anew for each
    ''' test and shown, since a button clicks only on a shown form. Numbers are read and written in
    ''' tr-TR, as the README's start command runs the program.
    ''' </summary>
    Private Shared Function AnaPencere(Optional gosterilsin As Boolean = True) As Form1
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("tr-TR")
        ' Assigning Nothing drops the default instance, so the next read builds a fresh Form1.
        Fly_Hesap_Makine.My.MyProject.Forms.Form1 = Nothing
        Dim ana = Fly_Hesap_Makine.My.MyProject.Forms.Form1
        If gosterilsin Then ana.Show()
        Return ana
    End Function

    Private Shared Sub Bas(ParamArray dugmeler As Button())
        For Each dugme In dugmeler
            dugme.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub StartKeepsTheCalculatorRunning()
        ' A program still running after five seconds did not exit or crash on startup; Kill ends
        ' it so nothing is left running after the test.
        Using program = Diagnostics.Process.Start(New Uri(GetType(Form1).Assembly.CodeBase).LocalPath)
            Assert.False(program.WaitForExit(5000))
            program.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub EachDigitReplacesALoneZeroThenAppends()
        Dim ana = AnaPencere()
        Dim rakamlar = {ana.Sıfır, ana.Bir, ana.İki, ana.Üç, ana.Dört, ana.Beş, ana.Altı, ana.Yedi, ana.Sekiz, ana.Dokuz}
        For rakam = 0 To 9
            ana.TextBox1.Text = "0"
            Bas(rakamlar(rakam), rakamlar(rakam))
            ' For 0, two presses on a lone 0 still give 0; for 3, the first press replaces the 0
            ' and the second appends, giving 33.
            Assert.Equal(If(rakam = 0, "0", rakam & rakam), ana.TextBox1.Text)
        Next
    End Sub

    <Fact>
    Public Sub OperatorsShowTheSumAndKeepTheResultForTheNext()
        Dim ana = AnaPencere()
        Bas(ana.Yedi, ana.Eksi, ana.İki)
        ' After a minus, multiply and divide stay disabled until = is pressed.
        Assert.False(ana.Çarpı.Enabled OrElse ana.Bölme.Enabled)
        Assert.True(ana.Artı.Enabled AndAlso ana.Eksi.Enabled)
        Bas(ana.Eşittir)
        Assert.Equal("7 - 2 = 5", ana.Label1.Text)
        Assert.True(ana.Çarpı.Enabled AndAlso ana.Bölme.Enabled)
        Bas(ana.Çarpı, ana.Yedi, ana.Eşittir)
        Assert.Equal("5 * 7 = 35", ana.Label1.Text)
        Bas(ana.Bölme, ana.İki, ana.Eşittir)
        ' Division also reports the remainder: 35 mod 2 is 1, shown on a second line.
        Assert.Equal("35 / 2 = 17,5" & vbCrLf & "Kalan: 1", ana.Label1.Text)
        Bas(ana.Artı, ana.Beş, ana.Eşittir)
        Assert.Equal("17,5 + 5 = 22,5", ana.Label1.Text)
        Assert.Equal("22,5", ana.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub DividingByZeroGivesInfinityAndNaN()
        Dim ana = AnaPencere()
        Bas(ana.Yedi, ana.Bölme, ana.Sıfır, ana.Eşittir)
        Assert.Equal(CStr(Double.PositiveInfinity), ana.TextBox1.Text)
        ' 7 mod 0 is NaN, and both values are written with the current culture's strings.
        Assert.Equal("7 / 0 = " & Double.PositiveInfinity & vbCrLf & "Kalan: " & Double.NaN, ana.Label1.Text)
    End Sub

    <Fact>
    Public Sub CommaInTheSecondNumberKeepsTheFirstAndUnlocks()
        Dim ana = AnaPencere()
        ' A comma after the second operand appends to 3 and also re-enables * and /, while 12
        ' stays stored.
        Bas(ana.Bir, ana.İki, ana.Artı, ana.Üç, ana.Virgül)
        Assert.Equal("3,", ana.TextBox1.Text)
        Assert.True(ana.Çarpı.Enabled AndAlso ana.Bölme.Enabled)
        Bas(ana.Beş, ana.Virgül)
        Assert.Equal("3,5", ana.TextBox1.Text)
        Bas(ana.Eşittir)
        Assert.Equal("15,5", ana.TextBox1.Text)
        Assert.Equal("12 + 3,5 = 15,5", ana.Label1.Text)
    End Sub

    <Fact>
    Public Sub HalfKeepsTheFraction()
        Dim ana = AnaPencere()
        Bas(ana.Beş, ana.Yarı2)
        Assert.Equal("2,5", ana.TextBox1.Text)
        Bas(ana.Yarı2)
        Assert.Equal("1,25", ana.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub AnEmptyBoxKeepsTheStoredOperandsOrCountsAsZero()
        Dim ana = AnaPencere()
        ' With nothing typed, the first operand counts as 0.
        Bas(ana.Artı)
        Assert.Equal("0 + ", ana.Label1.Text)
        ' + right after − replaces the operator, and the empty box makes the second operand 0.
        Bas(ana.Yedi, ana.Eksi, ana.Artı, ana.Eşittir)
        Assert.Equal("7 + 0 = 7", ana.Label1.Text)
        ' After Sil empties the box, the comma and halving both start from 0.
        Bas(ana.Sil, ana.Virgül)
        Assert.Equal("0,", ana.TextBox1.Text)
        Bas(ana.Sil, ana.Yarı2)
        Assert.Equal("0", ana.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub PiPutsPiInTheBox()
        Dim ana = AnaPencere()
        Bas(ana.Pi)
        Assert.Equal("3,14159265358979", ana.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub SilClearsTheNumbersAndKeepsTheOperator()
        Dim ana = AnaPencere()
        ' Sil empties box and label, yet the next = still uses the stored +, with the first
        ' operand now 0.
        Bas(ana.Yedi, ana.Artı, ana.İki, ana.Eşittir, ana.Sil)
        Assert.Equal("", ana.TextBox1.Text)
        Assert.Equal("", ana.Label1.Text)
        Bas(ana.Beş, ana.Eşittir)
        Assert.Equal("0 + 5 = 5", ana.Label1.Text)
    End Sub

    <Fact>
    Public Sub PressingOnTheToolbarReleasesItsCapture()
        Dim ana = AnaPencere()
        ana.ToolStrip1.Capture = True
        ' OnMouseDown is protected, so reflection calls it to press the toolbar while it holds
        ' capture.
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ana.ToolStrip1, {New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0)})
        Assert.False(ana.ToolStrip1.Capture)
    End Sub

    ''' <summary>
    ''' Without a window manager Mono cannot minimise a shown window, so this one is not shown; the
    ''' toolbar's buttons click all the same.
    ''' </summary>
    <Fact>
    Public Sub ToolbarButtonsMinimiseAndClose()
        Dim ana = AnaPencere(gosterilsin:=False)
        ' ToolStripButton2 minimises, and ToolStripButton1 closes the window, leaving it disposed.
        ana.ToolStripButton2.PerformClick()
        Assert.Equal(FormWindowState.Minimized, ana.WindowState)
        ana.ToolStripButton1.PerformClick()
        Assert.True(ana.IsDisposed)
    End Sub

    <Fact>
    Public Sub TemalarOpensThemesThatColourTheMainWindow()
        Dim ana = AnaPencere()
        Bas(ana.Temalar)
        Dim temalar = Fly_Hesap_Makine.My.MyProject.Forms.Form2
        Assert.True(temalar.Visible)
        ' Button2 is painted Navy, so clicking it copies Navy onto the main window.
        Bas(temalar.Button2)
        Assert.Equal(Color.Navy, ana.BackColor)
        Assert.True(temalar.Visible)
        ' Closed so the themes window does not stay open into later tests.
        temalar.Close()
    End Sub

    <Fact>
    Public Sub YardimOpensTheHelpText()
        Dim ana = AnaPencere()
        Bas(ana.Yardım)
        Dim yardim = Fly_Hesap_Makine.My.MyProject.Forms.Form3
        Assert.True(yardim.Visible)
        Assert.Contains("Kalan", yardim.TextBox1.Text)
        ' Closed so the help window does not stay open into later tests.
        yardim.Close()
    End Sub
End Class
