<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ayarlar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ayarlar))
        Me.btn_iptal = New System.Windows.Forms.Button
        Me.btn_tamam = New System.Windows.Forms.Button
        Me.gb_oyna = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lbl_pk_sekli = New System.Windows.Forms.Label
        Me.rb_p1 = New System.Windows.Forms.RadioButton
        Me.rb_p0 = New System.Windows.Forms.RadioButton
        Me.btn_gparametre = New System.Windows.Forms.Button
        Me.cb_pencere_boyutla = New System.Windows.Forms.CheckBox
        Me.nup_islem_zamanasimi = New System.Windows.Forms.NumericUpDown
        Me.lbl_zamaasimi = New System.Windows.Forms.Label
        Me.cb_islembekle = New System.Windows.Forms.CheckBox
        Me.cb_hata_duzelt = New System.Windows.Forms.CheckBox
        Me.nup_kgecitirme = New System.Windows.Forms.NumericUpDown
        Me.lbl_geciktir = New System.Windows.Forms.Label
        Me.cb_parametre = New System.Windows.Forms.CheckBox
        Me.cb_gparametre = New System.Windows.Forms.CheckBox
        Me.gb_kayit = New System.Windows.Forms.GroupBox
        Me.lbl_kcihazi = New System.Windows.Forms.Label
        Me.cb_digerini_kilitle = New System.Windows.Forms.CheckBox
        Me.rb_2 = New System.Windows.Forms.RadioButton
        Me.rb_1 = New System.Windows.Forms.RadioButton
        Me.rb_0 = New System.Windows.Forms.RadioButton
        Me.gb_oyna.SuspendLayout()
        CType(Me.nup_islem_zamanasimi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nup_kgecitirme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_kayit.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_iptal
        '
        Me.btn_iptal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_iptal.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_iptal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_iptal.Location = New System.Drawing.Point(190, 168)
        Me.btn_iptal.Name = "btn_iptal"
        Me.btn_iptal.Size = New System.Drawing.Size(75, 23)
        Me.btn_iptal.TabIndex = 2
        Me.btn_iptal.Text = "İptal"
        Me.btn_iptal.UseVisualStyleBackColor = True
        '
        'btn_tamam
        '
        Me.btn_tamam.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_tamam.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btn_tamam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_tamam.Location = New System.Drawing.Point(266, 168)
        Me.btn_tamam.Name = "btn_tamam"
        Me.btn_tamam.Size = New System.Drawing.Size(75, 23)
        Me.btn_tamam.TabIndex = 3
        Me.btn_tamam.Text = "Tamam"
        Me.btn_tamam.UseVisualStyleBackColor = True
        '
        'gb_oyna
        '
        Me.gb_oyna.Controls.Add(Me.Panel1)
        Me.gb_oyna.Controls.Add(Me.lbl_pk_sekli)
        Me.gb_oyna.Controls.Add(Me.rb_p1)
        Me.gb_oyna.Controls.Add(Me.rb_p0)
        Me.gb_oyna.Controls.Add(Me.btn_gparametre)
        Me.gb_oyna.Controls.Add(Me.cb_pencere_boyutla)
        Me.gb_oyna.Controls.Add(Me.nup_islem_zamanasimi)
        Me.gb_oyna.Controls.Add(Me.lbl_zamaasimi)
        Me.gb_oyna.Controls.Add(Me.cb_islembekle)
        Me.gb_oyna.Controls.Add(Me.cb_hata_duzelt)
        Me.gb_oyna.Controls.Add(Me.nup_kgecitirme)
        Me.gb_oyna.Controls.Add(Me.lbl_geciktir)
        Me.gb_oyna.Controls.Add(Me.cb_parametre)
        Me.gb_oyna.Controls.Add(Me.cb_gparametre)
        Me.gb_oyna.Location = New System.Drawing.Point(4, 44)
        Me.gb_oyna.Name = "gb_oyna"
        Me.gb_oyna.Size = New System.Drawing.Size(336, 122)
        Me.gb_oyna.TabIndex = 1
        Me.gb_oyna.TabStop = False
        Me.gb_oyna.Text = "Çalarken"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(184, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(3, 108)
        Me.Panel1.TabIndex = 28
        '
        'lbl_pk_sekli
        '
        Me.lbl_pk_sekli.AutoSize = True
        Me.lbl_pk_sekli.Location = New System.Drawing.Point(190, 72)
        Me.lbl_pk_sekli.Name = "lbl_pk_sekli"
        Me.lbl_pk_sekli.Size = New System.Drawing.Size(123, 13)
        Me.lbl_pk_sekli.TabIndex = 9
        Me.lbl_pk_sekli.Text = "Parametre kullanım şekli:"
        '
        'rb_p1
        '
        Me.rb_p1.AutoSize = True
        Me.rb_p1.Location = New System.Drawing.Point(190, 102)
        Me.rb_p1.Name = "rb_p1"
        Me.rb_p1.Size = New System.Drawing.Size(81, 17)
        Me.rb_p1.TabIndex = 11
        Me.rb_p1.TabStop = True
        Me.rb_p1.Text = "Tuş Gönder"
        Me.rb_p1.UseVisualStyleBackColor = True
        '
        'rb_p0
        '
        Me.rb_p0.AutoSize = True
        Me.rb_p0.Location = New System.Drawing.Point(190, 86)
        Me.rb_p0.Name = "rb_p0"
        Me.rb_p0.Size = New System.Drawing.Size(102, 17)
        Me.rb_p0.TabIndex = 10
        Me.rb_p0.TabStop = True
        Me.rb_p0.Text = "Kopyala/Yapıştır"
        Me.rb_p0.UseVisualStyleBackColor = True
        '
        'btn_gparametre
        '
        Me.btn_gparametre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_gparametre.Image = My.Resources.ac
        Me.btn_gparametre.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_gparametre.Location = New System.Drawing.Point(189, 48)
        Me.btn_gparametre.Name = "btn_gparametre"
        Me.btn_gparametre.Size = New System.Drawing.Size(142, 22)
        Me.btn_gparametre.TabIndex = 7
        Me.btn_gparametre.Text = "Dosyayı Aç"
        Me.btn_gparametre.UseVisualStyleBackColor = True
        '
        'cb_pencere_boyutla
        '
        Me.cb_pencere_boyutla.AutoSize = True
        Me.cb_pencere_boyutla.Location = New System.Drawing.Point(5, 85)
        Me.cb_pencere_boyutla.Name = "cb_pencere_boyutla"
        Me.cb_pencere_boyutla.Size = New System.Drawing.Size(156, 17)
        Me.cb_pencere_boyutla.TabIndex = 4
        Me.cb_pencere_boyutla.Text = "Pencereleri yeniden boyutla"
        Me.cb_pencere_boyutla.UseVisualStyleBackColor = True
        '
        'nup_islem_zamanasimi
        '
        Me.nup_islem_zamanasimi.Location = New System.Drawing.Point(119, 66)
        Me.nup_islem_zamanasimi.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.nup_islem_zamanasimi.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nup_islem_zamanasimi.Name = "nup_islem_zamanasimi"
        Me.nup_islem_zamanasimi.Size = New System.Drawing.Size(63, 20)
        Me.nup_islem_zamanasimi.TabIndex = 3
        Me.nup_islem_zamanasimi.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'lbl_zamaasimi
        '
        Me.lbl_zamaasimi.AutoSize = True
        Me.lbl_zamaasimi.Location = New System.Drawing.Point(28, 69)
        Me.lbl_zamaasimi.Name = "lbl_zamaasimi"
        Me.lbl_zamaasimi.Size = New System.Drawing.Size(66, 13)
        Me.lbl_zamaasimi.TabIndex = 17
        Me.lbl_zamaasimi.Text = "Zaman aşımı"
        '
        'cb_islembekle
        '
        Me.cb_islembekle.AutoSize = True
        Me.cb_islembekle.Location = New System.Drawing.Point(5, 51)
        Me.cb_islembekle.Name = "cb_islembekle"
        Me.cb_islembekle.Size = New System.Drawing.Size(144, 17)
        Me.cb_islembekle.TabIndex = 2
        Me.cb_islembekle.Text = "İşlemin başlamasını bekle"
        Me.cb_islembekle.UseVisualStyleBackColor = True
        '
        'cb_hata_duzelt
        '
        Me.cb_hata_duzelt.AutoSize = True
        Me.cb_hata_duzelt.Location = New System.Drawing.Point(5, 33)
        Me.cb_hata_duzelt.Name = "cb_hata_duzelt"
        Me.cb_hata_duzelt.Size = New System.Drawing.Size(136, 17)
        Me.cb_hata_duzelt.TabIndex = 1
        Me.cb_hata_duzelt.Text = "Hata düzeltmeyi aktif et"
        Me.cb_hata_duzelt.UseVisualStyleBackColor = True
        '
        'nup_kgecitirme
        '
        Me.nup_kgecitirme.Location = New System.Drawing.Point(118, 11)
        Me.nup_kgecitirme.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.nup_kgecitirme.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nup_kgecitirme.Name = "nup_kgecitirme"
        Me.nup_kgecitirme.Size = New System.Drawing.Size(63, 20)
        Me.nup_kgecitirme.TabIndex = 0
        Me.nup_kgecitirme.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lbl_geciktir
        '
        Me.lbl_geciktir.AutoSize = True
        Me.lbl_geciktir.Location = New System.Drawing.Point(3, 15)
        Me.lbl_geciktir.Name = "lbl_geciktir"
        Me.lbl_geciktir.Size = New System.Drawing.Size(92, 13)
        Me.lbl_geciktir.TabIndex = 13
        Me.lbl_geciktir.Text = "Kayıt arası geciktir"
        '
        'cb_parametre
        '
        Me.cb_parametre.AutoSize = True
        Me.cb_parametre.Location = New System.Drawing.Point(188, 14)
        Me.cb_parametre.Name = "cb_parametre"
        Me.cb_parametre.Size = New System.Drawing.Size(146, 17)
        Me.cb_parametre.TabIndex = 5
        Me.cb_parametre.Text = "Lokal parametreleri kullan"
        Me.cb_parametre.UseVisualStyleBackColor = True
        '
        'cb_gparametre
        '
        Me.cb_gparametre.AutoSize = True
        Me.cb_gparametre.Location = New System.Drawing.Point(188, 30)
        Me.cb_gparametre.Name = "cb_gparametre"
        Me.cb_gparametre.Size = New System.Drawing.Size(148, 17)
        Me.cb_gparametre.TabIndex = 6
        Me.cb_gparametre.Text = "Genel parametreleri kullan"
        Me.cb_gparametre.UseVisualStyleBackColor = True
        '
        'gb_kayit
        '
        Me.gb_kayit.Controls.Add(Me.lbl_kcihazi)
        Me.gb_kayit.Controls.Add(Me.cb_digerini_kilitle)
        Me.gb_kayit.Controls.Add(Me.rb_2)
        Me.gb_kayit.Controls.Add(Me.rb_1)
        Me.gb_kayit.Controls.Add(Me.rb_0)
        Me.gb_kayit.Location = New System.Drawing.Point(4, 0)
        Me.gb_kayit.Name = "gb_kayit"
        Me.gb_kayit.Size = New System.Drawing.Size(336, 45)
        Me.gb_kayit.TabIndex = 0
        Me.gb_kayit.TabStop = False
        Me.gb_kayit.Text = "Kaydederken"
        '
        'lbl_kcihazi
        '
        Me.lbl_kcihazi.AutoSize = True
        Me.lbl_kcihazi.Location = New System.Drawing.Point(8, 12)
        Me.lbl_kcihazi.Name = "lbl_kcihazi"
        Me.lbl_kcihazi.Size = New System.Drawing.Size(95, 13)
        Me.lbl_kcihazi.TabIndex = 4
        Me.lbl_kcihazi.Text = "Kayıt cihazı seçimi:"
        '
        'cb_digerini_kilitle
        '
        Me.cb_digerini_kilitle.AutoSize = True
        Me.cb_digerini_kilitle.Location = New System.Drawing.Point(8, 27)
        Me.cb_digerini_kilitle.Name = "cb_digerini_kilitle"
        Me.cb_digerini_kilitle.Size = New System.Drawing.Size(87, 17)
        Me.cb_digerini_kilitle.TabIndex = 3
        Me.cb_digerini_kilitle.Text = "Diğerini kilitle"
        Me.cb_digerini_kilitle.UseVisualStyleBackColor = True
        '
        'rb_2
        '
        Me.rb_2.AutoSize = True
        Me.rb_2.Location = New System.Drawing.Point(252, 10)
        Me.rb_2.Name = "rb_2"
        Me.rb_2.Size = New System.Drawing.Size(38, 17)
        Me.rb_2.TabIndex = 2
        Me.rb_2.TabStop = True
        Me.rb_2.Text = "2si"
        Me.rb_2.UseVisualStyleBackColor = True
        '
        'rb_1
        '
        Me.rb_1.AutoSize = True
        Me.rb_1.Location = New System.Drawing.Point(186, 10)
        Me.rb_1.Name = "rb_1"
        Me.rb_1.Size = New System.Drawing.Size(46, 17)
        Me.rb_1.TabIndex = 1
        Me.rb_1.TabStop = True
        Me.rb_1.Text = "Fare"
        Me.rb_1.UseVisualStyleBackColor = True
        '
        'rb_0
        '
        Me.rb_0.AutoSize = True
        Me.rb_0.Location = New System.Drawing.Point(116, 11)
        Me.rb_0.Name = "rb_0"
        Me.rb_0.Size = New System.Drawing.Size(57, 17)
        Me.rb_0.TabIndex = 0
        Me.rb_0.TabStop = True
        Me.rb_0.Text = "Klavye"
        Me.rb_0.UseVisualStyleBackColor = True
        '
        'ayarlar
        '
        Me.AcceptButton = Me.btn_tamam
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(344, 193)
        Me.Controls.Add(Me.gb_kayit)
        Me.Controls.Add(Me.gb_oyna)
        Me.Controls.Add(Me.btn_iptal)
        Me.Controls.Add(Me.btn_tamam)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ayarlar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ayarlar"
        Me.TopMost = True
        Me.gb_oyna.ResumeLayout(False)
        Me.gb_oyna.PerformLayout()
        CType(Me.nup_islem_zamanasimi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nup_kgecitirme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_kayit.ResumeLayout(False)
        Me.gb_kayit.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_iptal As System.Windows.Forms.Button
    Friend WithEvents btn_tamam As System.Windows.Forms.Button
    Friend WithEvents gb_oyna As System.Windows.Forms.GroupBox
    Friend WithEvents cb_pencere_boyutla As System.Windows.Forms.CheckBox
    Friend WithEvents nup_islem_zamanasimi As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_zamaasimi As System.Windows.Forms.Label
    Friend WithEvents cb_islembekle As System.Windows.Forms.CheckBox
    Friend WithEvents cb_hata_duzelt As System.Windows.Forms.CheckBox
    Friend WithEvents nup_kgecitirme As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_geciktir As System.Windows.Forms.Label
    Friend WithEvents gb_kayit As System.Windows.Forms.GroupBox
    Friend WithEvents rb_0 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_1 As System.Windows.Forms.RadioButton
    Friend WithEvents cb_digerini_kilitle As System.Windows.Forms.CheckBox
    Friend WithEvents cb_parametre As System.Windows.Forms.CheckBox
    Friend WithEvents btn_gparametre As System.Windows.Forms.Button
    Friend WithEvents cb_gparametre As System.Windows.Forms.CheckBox
    Friend WithEvents rb_p0 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_pk_sekli As System.Windows.Forms.Label
    Friend WithEvents rb_p1 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_kcihazi As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
