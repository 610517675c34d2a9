<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form3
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox1.Lines = New String() {"Rakamlar (0-9): sayıyı yazar. Kutuda yalnız 0 varsa onun yerine geçer.", ", : sayıya ondalık virgül ekler.", "+ - * / : işlemi seçer. İkinci sayıyı yazıp = düğmesine basın.", "= : işlemi ve sonucu üstte gösterir. Sonuç kutuda kalır ve sonraki işlemin ilk sayısı olur. Bölmede ""Kalan"" bölümden kalanı gösterir.", "Bir işlem seçildikten sonra * ve / düğmeleri, = ya da , düğmesine basılana dek kapalıdır.", "/2 : kutudaki sayının yarısını yazar.", "π(Pi) : kutuya Pi sayısını yazar.", "Sil : kutuyu, üstteki yazıyı ve sayıları siler.", "Temalar : pencerenin rengini seçtirir.", "Üstteki çubuk: basılı tutup sürükleyerek pencereyi taşıyın. Sağdaki düğmeler pencereyi simge durumuna küçültür ve kapatır."}
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(480, 360)
        Me.TextBox1.TabIndex = 0
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 360)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Form3"
        Me.Text = "Yardım"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As TextBox
End Class
