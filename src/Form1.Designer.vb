<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Shereba = New System.Windows.Forms.Button()
        Me.Plouw = New System.Windows.Forms.Button()
        Me.Ouzratch = New System.Windows.Forms.Button()
        Me.İllevas = New System.Windows.Forms.Button()
        Me.Utran = New System.Windows.Forms.Button()
        Me.Avaxa = New System.Windows.Forms.Button()
        Me.Ehtevge = New System.Windows.Forms.Button()
        Me.Chowa = New System.Windows.Forms.Button()
        Me.Huo = New System.Windows.Forms.Button()
        Me.Zerox = New System.Windows.Forms.Button()
        Me.Virgül = New System.Windows.Forms.Button()
        Me.Yarı2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.X = New System.Windows.Forms.Button()
        Me.Y = New System.Windows.Forms.Button()
        Me.M = New System.Windows.Forms.Button()
        Me.Z = New System.Windows.Forms.Button()
        Me.Pi = New System.Windows.Forms.Button()
        Me.Bef4 = New System.Windows.Forms.Button()
        Me.Bef3 = New System.Windows.Forms.Button()
        Me.Eşittir = New System.Windows.Forms.Button()
        Me.Pa5 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Shereba
        '
        Me.Shereba.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Shereba.ForeColor = System.Drawing.Color.Black
        Me.Shereba.Location = New System.Drawing.Point(25, 153)
        Me.Shereba.Name = "Shereba"
        Me.Shereba.Size = New System.Drawing.Size(93, 80)
        Me.Shereba.TabIndex = 0
        Me.Shereba.Text = "1"
        Me.Shereba.UseVisualStyleBackColor = True
        '
        'Plouw
        '
        Me.Plouw.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Plouw.ForeColor = System.Drawing.Color.Black
        Me.Plouw.Location = New System.Drawing.Point(124, 153)
        Me.Plouw.Name = "Plouw"
        Me.Plouw.Size = New System.Drawing.Size(93, 80)
        Me.Plouw.TabIndex = 1
        Me.Plouw.Text = "2"
        Me.Plouw.UseVisualStyleBackColor = True
        '
        'Ouzratch
        '
        Me.Ouzratch.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Ouzratch.ForeColor = System.Drawing.Color.Black
        Me.Ouzratch.Location = New System.Drawing.Point(223, 153)
        Me.Ouzratch.Name = "Ouzratch"
        Me.Ouzratch.Size = New System.Drawing.Size(93, 80)
        Me.Ouzratch.TabIndex = 2
        Me.Ouzratch.Text = "3"
        Me.Ouzratch.UseVisualStyleBackColor = True
        '
        'İllevas
        '
        Me.İllevas.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.İllevas.ForeColor = System.Drawing.Color.Black
        Me.İllevas.Location = New System.Drawing.Point(25, 239)
        Me.İllevas.Name = "İllevas"
        Me.İllevas.Size = New System.Drawing.Size(93, 80)
        Me.İllevas.TabIndex = 3
        Me.İllevas.Text = "4"
        Me.İllevas.UseVisualStyleBackColor = True
        '
        'Utran
        '
        Me.Utran.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Utran.ForeColor = System.Drawing.Color.Black
        Me.Utran.Location = New System.Drawing.Point(124, 239)
        Me.Utran.Name = "Utran"
        Me.Utran.Size = New System.Drawing.Size(93, 80)
        Me.Utran.TabIndex = 4
        Me.Utran.Text = "5"
        Me.Utran.UseVisualStyleBackColor = True
        '
        'Avaxa
        '
        Me.Avaxa.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Avaxa.ForeColor = System.Drawing.Color.Black
        Me.Avaxa.Location = New System.Drawing.Point(223, 239)
        Me.Avaxa.Name = "Avaxa"
        Me.Avaxa.Size = New System.Drawing.Size(93, 80)
        Me.Avaxa.TabIndex = 5
        Me.Avaxa.Text = "6"
        Me.Avaxa.UseVisualStyleBackColor = True
        '
        'Ehtevge
        '
        Me.Ehtevge.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Ehtevge.ForeColor = System.Drawing.Color.Black
        Me.Ehtevge.Location = New System.Drawing.Point(124, 325)
        Me.Ehtevge.Name = "Ehtevge"
        Me.Ehtevge.Size = New System.Drawing.Size(93, 80)
        Me.Ehtevge.TabIndex = 6
        Me.Ehtevge.Text = "8"
        Me.Ehtevge.UseVisualStyleBackColor = True
        '
        'Chowa
        '
        Me.Chowa.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Chowa.ForeColor = System.Drawing.Color.Black
        Me.Chowa.Location = New System.Drawing.Point(25, 325)
        Me.Chowa.Name = "Chowa"
        Me.Chowa.Size = New System.Drawing.Size(93, 80)
        Me.Chowa.TabIndex = 7
        Me.Chowa.Text = "7"
        Me.Chowa.UseVisualStyleBackColor = True
        '
        'Huo
        '
        Me.Huo.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Huo.ForeColor = System.Drawing.Color.Black
        Me.Huo.Location = New System.Drawing.Point(223, 325)
        Me.Huo.Name = "Huo"
        Me.Huo.Size = New System.Drawing.Size(93, 80)
        Me.Huo.TabIndex = 8
        Me.Huo.Text = "9"
        Me.Huo.UseVisualStyleBackColor = True
        '
        'Zerox
        '
        Me.Zerox.AutoSize = True
        Me.Zerox.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zerox.ForeColor = System.Drawing.Color.Black
        Me.Zerox.Location = New System.Drawing.Point(124, 411)
        Me.Zerox.Name = "Zerox"
        Me.Zerox.Size = New System.Drawing.Size(93, 99)
        Me.Zerox.TabIndex = 9
        Me.Zerox.Text = "0"
        Me.Zerox.UseVisualStyleBackColor = True
        '
        'Virgül
        '
        Me.Virgül.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Virgül.ForeColor = System.Drawing.Color.Black
        Me.Virgül.Location = New System.Drawing.Point(25, 411)
        Me.Virgül.Name = "Virgül"
        Me.Virgül.Size = New System.Drawing.Size(93, 70)
        Me.Virgül.TabIndex = 10
        Me.Virgül.Text = ","
        Me.Virgül.UseVisualStyleBackColor = True
        '
        'Yarı2
        '
        Me.Yarı2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Yarı2.ForeColor = System.Drawing.Color.Black
        Me.Yarı2.Location = New System.Drawing.Point(223, 411)
        Me.Yarı2.Name = "Yarı2"
        Me.Yarı2.Size = New System.Drawing.Size(93, 70)
        Me.Yarı2.TabIndex = 11
        Me.Yarı2.Text = "/2"
        Me.Yarı2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(25, 114)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(291, 20)
        Me.TextBox1.TabIndex = 13
        '
        'X
        '
        Me.X.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.X.ForeColor = System.Drawing.Color.Black
        Me.X.Location = New System.Drawing.Point(443, 153)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(111, 100)
        Me.X.TabIndex = 14
        Me.X.Text = "+"
        Me.X.UseVisualStyleBackColor = True
        '
        'Y
        '
        Me.Y.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Y.ForeColor = System.Drawing.Color.Black
        Me.Y.Location = New System.Drawing.Point(560, 153)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(111, 100)
        Me.Y.TabIndex = 15
        Me.Y.Text = "-"
        Me.Y.UseVisualStyleBackColor = True
        '
        'M
        '
        Me.M.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.M.ForeColor = System.Drawing.Color.Black
        Me.M.Location = New System.Drawing.Point(443, 259)
        Me.M.Name = "M"
        Me.M.Size = New System.Drawing.Size(111, 100)
        Me.M.TabIndex = 16
        Me.M.Text = "*"
        Me.M.UseVisualStyleBackColor = True
        '
        'Z
        '
        Me.Z.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Z.ForeColor = System.Drawing.Color.Black
        Me.Z.Location = New System.Drawing.Point(560, 259)
        Me.Z.Name = "Z"
        Me.Z.Size = New System.Drawing.Size(111, 100)
        Me.Z.TabIndex = 16
        Me.Z.Text = "/"
        Me.Z.UseVisualStyleBackColor = True
        '
        'Pi
        '
        Me.Pi.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Pi.ForeColor = System.Drawing.Color.Black
        Me.Pi.Location = New System.Drawing.Point(560, 396)
        Me.Pi.Name = "Pi"
        Me.Pi.Size = New System.Drawing.Size(111, 66)
        Me.Pi.TabIndex = 17
        Me.Pi.Text = "π(Pi)"
        Me.Pi.UseVisualStyleBackColor = True
        '
        'Bef4
        '
        Me.Bef4.BackColor = System.Drawing.Color.White
        Me.Bef4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Bef4.ForeColor = System.Drawing.Color.Black
        Me.Bef4.Location = New System.Drawing.Point(434, 28)
        Me.Bef4.Name = "Bef4"
        Me.Bef4.Size = New System.Drawing.Size(111, 43)
        Me.Bef4.TabIndex = 18
        Me.Bef4.Text = "Temalar"
        Me.Bef4.UseVisualStyleBackColor = False
        '
        'Bef3
        '
        Me.Bef3.Font = New System.Drawing.Font("Ubuntu", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Bef3.ForeColor = System.Drawing.Color.Black
        Me.Bef3.Location = New System.Drawing.Point(560, 28)
        Me.Bef3.Name = "Bef3"
        Me.Bef3.Size = New System.Drawing.Size(111, 43)
        Me.Bef3.TabIndex = 19
        Me.Bef3.Text = "Yardım"
        Me.Bef3.UseVisualStyleBackColor = True
        '
        'Eşittir
        '
        Me.Eşittir.AutoSize = True
        Me.Eşittir.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Eşittir.ForeColor = System.Drawing.Color.Black
        Me.Eşittir.Location = New System.Drawing.Point(452, 391)
        Me.Eşittir.Name = "Eşittir"
        Me.Eşittir.Size = New System.Drawing.Size(93, 71)
        Me.Eşittir.TabIndex = 20
        Me.Eşittir.Text = "="
        Me.Eşittir.UseVisualStyleBackColor = True
        '
        'Pa5
        '
        Me.Pa5.AutoSize = True
        Me.Pa5.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Pa5.ForeColor = System.Drawing.Color.Black
        Me.Pa5.Location = New System.Drawing.Point(35, 532)
        Me.Pa5.Name = "Pa5"
        Me.Pa5.Size = New System.Drawing.Size(265, 65)
        Me.Pa5.TabIndex = 21
        Me.Pa5.Text = "Sil"
        Me.Pa5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(22, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(10, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.asdf
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(762, 25)
        Me.ToolStrip1.TabIndex = 23
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.MergeAction = System.Windows.Forms.MergeAction.Replace
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.BackgroundImage = My.Resources.Resources.Screenshot_1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(762, 689)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Pa5)
        Me.Controls.Add(Me.Eşittir)
        Me.Controls.Add(Me.Bef3)
        Me.Controls.Add(Me.Bef4)
        Me.Controls.Add(Me.Pi)
        Me.Controls.Add(Me.Z)
        Me.Controls.Add(Me.M)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Yarı2)
        Me.Controls.Add(Me.Virgül)
        Me.Controls.Add(Me.Zerox)
        Me.Controls.Add(Me.Huo)
        Me.Controls.Add(Me.Chowa)
        Me.Controls.Add(Me.Ehtevge)
        Me.Controls.Add(Me.Avaxa)
        Me.Controls.Add(Me.Utran)
        Me.Controls.Add(Me.İllevas)
        Me.Controls.Add(Me.Ouzratch)
        Me.Controls.Add(Me.Plouw)
        Me.Controls.Add(Me.Shereba)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ForeColor = System.Drawing.Color.Transparent
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Opacity = 0.77R
        Me.ShowInTaskbar = False
        Me.Text = "Form1"
        Me.TransparencyKey = System.Drawing.Color.DarkCyan
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Shereba As Button
    Friend WithEvents Plouw As Button
    Friend WithEvents Ouzratch As Button
    Friend WithEvents İllevas As Button
    Friend WithEvents Utran As Button
    Friend WithEvents Avaxa As Button
    Friend WithEvents Ehtevge As Button
    Friend WithEvents Chowa As Button
    Friend WithEvents Huo As Button
    Friend WithEvents Zerox As Button
    Friend WithEvents Virgül As Button
    Friend WithEvents Yarı2 As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents X As Button
    Friend WithEvents Y As Button
    Friend WithEvents M As Button
    Friend WithEvents Z As Button
    Friend WithEvents Pi As Button
    Friend WithEvents Bef4 As Button
    Friend WithEvents Bef3 As Button
    Friend WithEvents Eşittir As Button
    Friend WithEvents Pa5 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripButton2 As ToolStripButton
End Class
