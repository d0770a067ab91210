' A settings dialog that copies the saved user settings into its controls when shown and writes
' them back and saves them when OK is clicked. Captions come from the main form's resource
' manager, so the form follows that form's chosen language. The two checkbox handlers keep the
' dependent controls enabled or disabled so they match the boxes they hang on. A separate button
' opens a parameter text file kept beside the executable, creating it from an embedded default
' first if needed.
Imports System.IO

Public Class ayarlar

    Private Sub ayarlar_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        btn_iptal.Text = Anaform.resourceMgr.GetString("iptal")
        btn_tamam.Text = Anaform.resourceMgr.GetString("tamam")
        gb_kayit.Text = Anaform.resourceMgr.GetString("kaydediyor")
        gb_oyna.Text = Anaform.resourceMgr.GetString("oynuyor")
        lbl_geciktir.Text = Anaform.resourceMgr.GetString("kayitarasi")
        cb_hata_duzelt.Text = Anaform.resourceMgr.GetString("hatagiderme")
        lbl_zamaasimi.Text = Anaform.resourceMgr.GetString("zamanasimi")
        cb_islembekle.Text = Anaform.resourceMgr.GetString("islembekle")
        cb_pencere_boyutla.Text = Anaform.resourceMgr.GetString("pencereboyutla")
        cb_digerini_kilitle.Text = Anaform.resourceMgr.GetString("digerinikilitle")

        rb_0.Text = Anaform.resourceMgr.GetString("klavye")
        rb_1.Text = Anaform.resourceMgr.GetString("fare")
        rb_2.Text = Anaform.resourceMgr.GetString("ikisi")
        cb_gparametre.Text = Anaform.resourceMgr.GetString("gparametre")
        cb_parametre.Text = Anaform.resourceMgr.GetString("lparametre")
        btn_gparametre.Text = Anaform.resourceMgr.GetString("dosyaac")
        lbl_kcihazi.Text = Anaform.resourceMgr.GetString("kayitcihazi")
        lbl_pk_sekli.Text = Anaform.resourceMgr.GetString("pk_sekli")
        rb_p0.Text = Anaform.resourceMgr.GetString("kopyalayapistir")
        rb_p1.Text = Anaform.resourceMgr.GetString("tusgonder")

        ' NumericUpDown.Value throws ArgumentOutOfRangeException if the stored number lies outside
        ' the control's Minimum and Maximum, so the designer ranges must cover every value that
        ' can be saved.
        nup_kgecitirme.Value = My.Settings.kayit_arasi_gecikme
        cb_hata_duzelt.Checked = My.Settings.hata_giderme
        ' Setting this box can fire its own handler, which enables the timeout box without looking
        ' at the error-handling box.
        cb_islembekle.Checked = My.Settings.islem_bekle
        nup_islem_zamanasimi.Value = My.Settings.islem_zamanasimi
        cb_pencere_boyutla.Checked = My.Settings.pencere_boyutla
        cb_gparametre.Checked = My.Settings.gparametre_kullan
        cb_parametre.Checked = My.Settings.lparametre_kullan

        ' A stored value other than 0, 1 or 2 matches no case and leaves the radio buttons as the
        ' designer set them.
        Select Case My.Settings.kayitturu
            Case 0
                rb_0.Checked = True
            Case 1
                rb_1.Checked = True
            Case 2
                rb_2.Checked = True
        End Select

        ' Only 0 and 1 are handled, so any other stored value leaves both buttons as designed.
        Select Case My.Settings.pk_sekli
            Case 0
                rb_p0.Checked = True
            Case 1
                rb_p1.Checked = True
        End Select

        cb_digerini_kilitle.Checked = My.Settings.digerini_kilitle

        ' Runs last so the enabled states set while loading are recomputed from both boxes' final
        ' values.
        cb_hata_duzelt_CheckStateChanged(cb_hata_duzelt, EventArgs.Empty)
    End Sub


    Private Sub btn_tamam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_tamam.Click
        ' Convert.ToInt32 rounds a Decimal to the nearest even integer, so 2.5 becomes 2 and 3.5
        ' becomes 4.
        My.Settings.kayit_arasi_gecikme = Convert.ToInt32(nup_kgecitirme.Value)
        My.Settings.hata_giderme = cb_hata_duzelt.Checked
        My.Settings.islem_bekle = cb_islembekle.Checked
        My.Settings.islem_zamanasimi = Convert.ToInt32(nup_islem_zamanasimi.Value)
        My.Settings.pencere_boyutla = cb_pencere_boyutla.Checked
        My.Settings.digerini_kilitle = cb_digerini_kilitle.Checked
        My.Settings.gparametre_kullan = cb_gparametre.Checked
        My.Settings.lparametre_kullan = cb_parametre.Checked

        ' If no button in the group is checked, the stored value keeps its previous number.
        If rb_0.Checked = True Then
            My.Settings.kayitturu = 0
        ElseIf rb_1.Checked = True Then
            My.Settings.kayitturu = 1
        ElseIf rb_2.Checked = True Then
            My.Settings.kayitturu = 2
        End If

        If rb_p0.Checked = True Then
            My.Settings.pk_sekli = 0
        ElseIf rb_p1.Checked = True Then
            My.Settings.pk_sekli = 1
        End If

        ' Without Save the new values last only for the current run.
        My.Settings.Save()
    End Sub


    ''' <summary>
    ''' The Shown handler calls it once the saved values are loaded, since loading runs it only if
    ''' the state actually changes. The timeout box is enabled only when both this box and the wait box are checked.
    ''' </summary>
    Private Sub cb_hata_duzelt_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb_hata_duzelt.CheckStateChanged
        If cb_hata_duzelt.Checked = True Then
            cb_islembekle.Enabled = True
            If cb_islembekle.Checked = True Then
                nup_islem_zamanasimi.Enabled = True
            Else
                nup_islem_zamanasimi.Enabled = False
            End If
            cb_pencere_boyutla.Enabled = True
        Else
            cb_islembekle.Enabled = False
            nup_islem_zamanasimi.Enabled = False
            cb_pencere_boyutla.Enabled = False
        End If
    End Sub

    Private Sub cb_islembekle_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb_islembekle.CheckStateChanged
        ' The error-handling box is not checked here because that box's handler disables this one
        ' whenever it is cleared.
        If cb_islembekle.Checked = True Then
            nup_islem_zamanasimi.Enabled = True
        Else
            nup_islem_zamanasimi.Enabled = False
        End If
    End Sub

    Private Sub btn_gparametre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_gparametre.Click
        ' The file is placed in the executable's own folder, not the working directory.
        Dim str_param_dosyasi As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location) & "\params.txt"
        If System.IO.File.Exists(str_param_dosyasi) = False Then
            ' An existing file is never overwritten, so a user's edits survive and the embedded
            ' default is written only once.
            System.IO.File.WriteAllText(str_param_dosyasi, My.Resources.params, System.Text.Encoding.UTF8)
        End If
        ' Passing a file path relies on the shell opening it with the program associated with .txt
        ' files.
        System.Diagnostics.Process.Start(str_param_dosyasi)
    End Sub

End Class
