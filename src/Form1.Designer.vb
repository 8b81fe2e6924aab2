<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.altıgen_rdb = New System.Windows.Forms.RadioButton()
        Me.dikdortgen_rdb = New System.Windows.Forms.RadioButton()
        Me.kare_rdb = New System.Windows.Forms.RadioButton()
        Me.dairesel_rdb = New System.Windows.Forms.RadioButton()
        Me.resim_rsm = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cap_txt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.a_txt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.b_txt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.l_txt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.hacim_txt = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.fiyat_txt = New System.Windows.Forms.TextBox()
        Me.Hesapla = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tl_txt = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.s_txt = New System.Windows.Forms.TextBox()
        Me.dolu_rdb = New System.Windows.Forms.RadioButton()
        Me.malzemelistesi_cmb = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.yogunluk_txt = New System.Windows.Forms.TextBox()
        CType(Me.resim_rsm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'altıgen_rdb
        '
        Me.altıgen_rdb.AutoSize = True
        Me.altıgen_rdb.Location = New System.Drawing.Point(11, 127)
        Me.altıgen_rdb.Name = "altıgen_rdb"
        Me.altıgen_rdb.Size = New System.Drawing.Size(83, 17)
        Me.altıgen_rdb.TabIndex = 2
        Me.altıgen_rdb.TabStop = True
        Me.altıgen_rdb.Text = "Altıgen Profil"
        Me.altıgen_rdb.UseVisualStyleBackColor = True
        '
        'dikdortgen_rdb
        '
        Me.dikdortgen_rdb.AutoSize = True
        Me.dikdortgen_rdb.Location = New System.Drawing.Point(11, 104)
        Me.dikdortgen_rdb.Name = "dikdortgen_rdb"
        Me.dikdortgen_rdb.Size = New System.Drawing.Size(103, 17)
        Me.dikdortgen_rdb.TabIndex = 3
        Me.dikdortgen_rdb.TabStop = True
        Me.dikdortgen_rdb.Text = "Dikdörtgen Profil"
        Me.dikdortgen_rdb.UseVisualStyleBackColor = True
        '
        'kare_rdb
        '
        Me.kare_rdb.AutoSize = True
        Me.kare_rdb.Location = New System.Drawing.Point(11, 81)
        Me.kare_rdb.Name = "kare_rdb"
        Me.kare_rdb.Size = New System.Drawing.Size(73, 17)
        Me.kare_rdb.TabIndex = 4
        Me.kare_rdb.TabStop = True
        Me.kare_rdb.Text = "Kare Profil"
        Me.kare_rdb.UseVisualStyleBackColor = True
        '
        'dairesel_rdb
        '
        Me.dairesel_rdb.AutoSize = True
        Me.dairesel_rdb.Location = New System.Drawing.Point(12, 35)
        Me.dairesel_rdb.Name = "dairesel_rdb"
        Me.dairesel_rdb.Size = New System.Drawing.Size(89, 17)
        Me.dairesel_rdb.TabIndex = 5
        Me.dairesel_rdb.TabStop = True
        Me.dairesel_rdb.Text = "Dairesel Profil"
        Me.dairesel_rdb.UseVisualStyleBackColor = True
        '
        'resim_rsm
        '
        Me.resim_rsm.Image = My.Resources.yuvarlak
        Me.resim_rsm.Location = New System.Drawing.Point(129, 5)
        Me.resim_rsm.Name = "resim_rsm"
        Me.resim_rsm.Size = New System.Drawing.Size(421, 197)
        Me.resim_rsm.TabIndex = 6
        Me.resim_rsm.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 211)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Çap Değeri ( mm )"
        '
        'cap_txt
        '
        Me.cap_txt.Location = New System.Drawing.Point(129, 208)
        Me.cap_txt.Name = "cap_txt"
        Me.cap_txt.Size = New System.Drawing.Size(100, 20)
        Me.cap_txt.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 237)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Kenar Değeri - a ( mm )"
        '
        'a_txt
        '
        Me.a_txt.Location = New System.Drawing.Point(129, 234)
        Me.a_txt.Name = "a_txt"
        Me.a_txt.Size = New System.Drawing.Size(100, 20)
        Me.a_txt.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 263)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Kenar Değeri - b ( mm )"
        '
        'b_txt
        '
        Me.b_txt.Location = New System.Drawing.Point(129, 260)
        Me.b_txt.Name = "b_txt"
        Me.b_txt.Size = New System.Drawing.Size(100, 20)
        Me.b_txt.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 289)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Uzunluk Değeri ( cm )"
        '
        'l_txt
        '
        Me.l_txt.Location = New System.Drawing.Point(129, 286)
        Me.l_txt.Name = "l_txt"
        Me.l_txt.Size = New System.Drawing.Size(100, 20)
        Me.l_txt.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 341)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Malzeme Seçimi"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(315, 259)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Hacim ( m³ )"
        '
        'hacim_txt
        '
        Me.hacim_txt.Location = New System.Drawing.Point(392, 256)
        Me.hacim_txt.Name = "hacim_txt"
        Me.hacim_txt.Size = New System.Drawing.Size(100, 20)
        Me.hacim_txt.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(315, 285)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Fiyat"
        '
        'fiyat_txt
        '
        Me.fiyat_txt.Location = New System.Drawing.Point(392, 282)
        Me.fiyat_txt.Name = "fiyat_txt"
        Me.fiyat_txt.Size = New System.Drawing.Size(100, 20)
        Me.fiyat_txt.TabIndex = 11
        '
        'Hesapla
        '
        Me.Hesapla.Location = New System.Drawing.Point(311, 363)
        Me.Hesapla.Name = "Hesapla"
        Me.Hesapla.Size = New System.Drawing.Size(75, 23)
        Me.Hesapla.TabIndex = 12
        Me.Hesapla.Text = "Hesapla"
        Me.Hesapla.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(392, 363)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "Temizle"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(473, 363)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "Çıkış"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 368)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Kilogram Fiyatı"
        '
        'tl_txt
        '
        Me.tl_txt.Location = New System.Drawing.Point(129, 365)
        Me.tl_txt.Name = "tl_txt"
        Me.tl_txt.Size = New System.Drawing.Size(100, 20)
        Me.tl_txt.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 315)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(99, 13)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Et kalınlığı - s ( mm )"
        '
        's_txt
        '
        Me.s_txt.Location = New System.Drawing.Point(129, 312)
        Me.s_txt.Name = "s_txt"
        Me.s_txt.Size = New System.Drawing.Size(100, 20)
        Me.s_txt.TabIndex = 8
        '
        'dolu_rdb
        '
        Me.dolu_rdb.AutoSize = True
        Me.dolu_rdb.Location = New System.Drawing.Point(12, 58)
        Me.dolu_rdb.Name = "dolu_rdb"
        Me.dolu_rdb.Size = New System.Drawing.Size(114, 17)
        Me.dolu_rdb.TabIndex = 5
        Me.dolu_rdb.TabStop = True
        Me.dolu_rdb.Text = "Dairesel Dolu Profil"
        Me.dolu_rdb.UseVisualStyleBackColor = True
        '
        'malzemelistesi_cmb
        '
        Me.malzemelistesi_cmb.FormattingEnabled = True
        Me.malzemelistesi_cmb.Items.AddRange(New Object() {"", "Çelik", "Bakır", "Titanyum", "Kadmiyum", "Pirinç", "Alüminyum"})
        Me.malzemelistesi_cmb.Location = New System.Drawing.Point(129, 338)
        Me.malzemelistesi_cmb.Name = "malzemelistesi_cmb"
        Me.malzemelistesi_cmb.Size = New System.Drawing.Size(121, 21)
        Me.malzemelistesi_cmb.TabIndex = 13
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 394)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Yoğunluk ( gr/cm³ )"
        '
        'yogunluk_txt
        '
        Me.yogunluk_txt.Location = New System.Drawing.Point(129, 391)
        Me.yogunluk_txt.Name = "yogunluk_txt"
        Me.yogunluk_txt.Size = New System.Drawing.Size(100, 20)
        Me.yogunluk_txt.TabIndex = 8
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(562, 425)
        Me.Controls.Add(Me.malzemelistesi_cmb)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Hesapla)
        Me.Controls.Add(Me.fiyat_txt)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.hacim_txt)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.yogunluk_txt)
        Me.Controls.Add(Me.tl_txt)
        Me.Controls.Add(Me.s_txt)
        Me.Controls.Add(Me.l_txt)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.b_txt)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.a_txt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cap_txt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.resim_rsm)
        Me.Controls.Add(Me.altıgen_rdb)
        Me.Controls.Add(Me.dikdortgen_rdb)
        Me.Controls.Add(Me.kare_rdb)
        Me.Controls.Add(Me.dolu_rdb)
        Me.Controls.Add(Me.dairesel_rdb)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Telmeren® Material Calculation Program"
        CType(Me.resim_rsm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents altıgen_rdb As System.Windows.Forms.RadioButton
    Friend WithEvents dikdortgen_rdb As System.Windows.Forms.RadioButton
    Friend WithEvents kare_rdb As System.Windows.Forms.RadioButton
    Friend WithEvents dairesel_rdb As System.Windows.Forms.RadioButton
    Friend WithEvents resim_rsm As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cap_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents a_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents b_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents l_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents hacim_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents fiyat_txt As System.Windows.Forms.TextBox
    Friend WithEvents Hesapla As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tl_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents s_txt As System.Windows.Forms.TextBox
    Friend WithEvents dolu_rdb As System.Windows.Forms.RadioButton
    Friend WithEvents malzemelistesi_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents yogunluk_txt As System.Windows.Forms.TextBox

End Class
