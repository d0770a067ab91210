Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports olaay
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' These tests share the forms' default instances and My.Settings, so they run one at a time; each
''' test sets the settings it reads before it opens a form.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' Loads the main form's default instance anew under the given UI culture, as the program starts it.
    ''' </summary>
    Private Shared Function AnaformYukle(ByVal kultur As String) As Anaform
        ' The culture has to be set before Load runs, because Load chooses the strings by the
        ' two-letter name: "tr-TR" gives "tr" and the Turkish set, and any other culture gives
        ' English.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(kultur)
        ' Clearing the default instance makes the next read build a new form, so Load runs again
        ' under the new culture.
        olaay.My.MyProject.Forms.Anaform = Nothing
        Dim ana As Anaform = olaay.My.MyProject.Forms.Anaform
        ana.Show()
        ' DoEvents lets queued window messages run before the test reads the controls.
        Application.DoEvents()
        Return ana
    End Function

    ''' <summary>
    ''' A new settings dialog shown after the main form is loaded.
    ''' </summary>
    Private Shared Function AyarlarAc() As ayarlar
        ' The main form is loaded in English first because ayarlar takes its strings from
        ' resourceMgr on Anaform's default instance, and the caption test compares them with
        ' dil_en.
        AnaformYukle("en-US")
        Dim frm As New ayarlar
        frm.Show()
        ' Shown arrives through the message queue, so DoEvents is what lets the dialog's Shown
        ' handler fill the controls before the asserts.
        Application.DoEvents()
        Return frm
    End Function

    <Fact>
    Public Sub Start_TakesTheStringsOfTheUICulture()
        Assert.Equal(olaay.My.Resources.dil_en.ayarlar, AnaformYukle("en-US").btn_ayarlar.Text)
        Assert.Equal(olaay.My.Resources.dil_tr.ayarlar, AnaformYukle("tr-TR").btn_ayarlar.Text)
        ' Without this check, the two asserts above could pass with one string shared by both
        ' languages.
        Assert.NotEqual(olaay.My.Resources.dil_en.ayarlar, olaay.My.Resources.dil_tr.ayarlar)
    End Sub

    <Fact>
    Public Sub Captions_ReplacedWithTheLanguageStrings()
        Using frm = AyarlarAc()
            Assert.Equal(olaay.My.Resources.dil_en.iptal, frm.btn_iptal.Text)
            Assert.Equal(olaay.My.Resources.dil_en.kaydediyor, frm.gb_kayit.Text)
            Assert.Equal(olaay.My.Resources.dil_en.ikisi, frm.rb_2.Text)
            Assert.Equal(olaay.My.Resources.dil_en.tusgonder, frm.rb_p1.Text)
            Assert.Equal(olaay.My.Resources.dil_en.kayitcihazi, frm.lbl_kcihazi.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Load_ShowsTheSavedValues()
        With olaay.My.Settings
            .kayit_arasi_gecikme = 7 : .islem_zamanasimi = 120
            .hata_giderme = True : .islem_bekle = True : .pencere_boyutla = True
            ' lparametre_kullan is False so that an unchecked box is also shown to come from the
            ' settings.
            .gparametre_kullan = True : .lparametre_kullan = False : .digerini_kilitle = True
            .pk_sekli = 1
        End With
        ' Each value from 0 to 2 must check exactly one device button; for example, tur = 1
        ' expects {False, True, False}.
        For tur As Integer = 0 To 2
            olaay.My.Settings.kayitturu = tur
            Using frm = AyarlarAc()
                ' NumericUpDown.Value is a Decimal, hence 7D.
                Assert.Equal(7D, frm.nup_kgecitirme.Value)
                Assert.Equal(120D, frm.nup_islem_zamanasimi.Value)
                Assert.True(frm.cb_hata_duzelt.Checked And frm.cb_islembekle.Checked And frm.cb_pencere_boyutla.Checked)
                Assert.True(frm.cb_gparametre.Checked And frm.cb_digerini_kilitle.Checked)
                Assert.False(frm.cb_parametre.Checked)
                Assert.Equal({tur = 0, tur = 1, tur = 2}, {frm.rb_0.Checked, frm.rb_1.Checked, frm.rb_2.Checked})
                Assert.True(frm.rb_p1.Checked)
                Assert.False(frm.rb_p0.Checked)
            End Using
        Next

        ' A device value outside 0-2 checks no button in the Shown handler; the focus then enters the
        ' group and checks its first button, and OK saves the button that is shown.
        olaay.My.Settings.kayitturu = 5
        Using frm = AyarlarAc()
            Assert.Equal({True, False, False}, {frm.rb_0.Checked, frm.rb_1.Checked, frm.rb_2.Checked})
            frm.btn_tamam.PerformClick()
        End Using
        Assert.Equal(0, olaay.My.Settings.kayitturu)
    End Sub

    <Fact>
    Public Sub SaveAndCancel()
        ' pk_sekli starts at 0, so reading back 1 after OK shows that rb_p1 was written.
        olaay.My.Settings.pk_sekli = 0
        Using frm = AyarlarAc()
            frm.nup_kgecitirme.Value = 42
            frm.nup_islem_zamanasimi.Value = 3600
            frm.cb_hata_duzelt.Checked = True
            frm.cb_islembekle.Checked = False
            frm.cb_pencere_boyutla.Checked = True
            frm.cb_digerini_kilitle.Checked = False
            frm.cb_gparametre.Checked = False
            frm.cb_parametre.Checked = True
            frm.rb_1.Checked = True
            frm.rb_p1.Checked = True
            frm.btn_tamam.PerformClick()
        End Using
        ' Reload reads the stored values again, so the check covers what OK saved and not only
        ' what is held in memory.
        olaay.My.Settings.Reload()
        Dim kayitli As Object() = KayitliAyarlar()
        ' The order follows KayitliAyarlar; for example, rb_1 is stored as kayitturu 1 and rb_p1
        ' as pk_sekli 1.
        Assert.Equal(New Object() {42, 3600, True, False, True, False, False, True, 1, 1}, kayitli)

        Using frm = AyarlarAc()
            frm.nup_kgecitirme.Value = 3
            frm.cb_hata_duzelt.Checked = False
            frm.cb_parametre.Checked = False
            frm.rb_2.Checked = True
            frm.rb_p0.Checked = True
            frm.btn_iptal.PerformClick()
        End Using
        ' Cancel, after five controls were changed, must leave every stored value as it was after
        ' the save.
        Assert.Equal(kayitli, KayitliAyarlar())
    End Sub

    Private Shared Function KayitliAyarlar() As Object()
        With olaay.My.Settings
            ' The fixed order lets two snapshots be compared element by element.
            Return New Object() {.kayit_arasi_gecikme, .islem_zamanasimi, .hata_giderme, .islem_bekle, .pencere_boyutla,
                                 .digerini_kilitle, .gparametre_kullan, .lparametre_kullan, .kayitturu, .pk_sekli}
        End With
    End Function

    <Fact>
    Public Sub DependentBoxes_FollowErrorCorrectionAndWait()
        ' With hata_giderme False, all three dependent controls start disabled even though
        ' islem_bekle is True.
        olaay.My.Settings.hata_giderme = False
        olaay.My.Settings.islem_bekle = True
        Using frm = AyarlarAc()
            Assert.False(frm.cb_islembekle.Enabled Or frm.cb_pencere_boyutla.Enabled Or frm.nup_islem_zamanasimi.Enabled)
            ' Setting CheckState raises the same change handler as a click, which enables all
            ' three controls.
            frm.cb_hata_duzelt.CheckState = CheckState.Checked
            Assert.True(frm.cb_islembekle.Enabled And frm.cb_pencere_boyutla.Enabled And frm.nup_islem_zamanasimi.Enabled)
            ' Unchecking the wait box disables only the timeout box; the window box still follows
            ' the error box.
            frm.cb_islembekle.CheckState = CheckState.Unchecked
            Assert.False(frm.nup_islem_zamanasimi.Enabled)
            Assert.True(frm.cb_pencere_boyutla.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ParametersFile_WrittenOnlyWhenMissing()
        Dim dosya As String = Path.Combine(Path.GetDirectoryName(GetType(ayarlar).Assembly.Location), "params.txt")
        File.Delete(dosya)
        Using frm = AyarlarAc()
            ' Mono here cannot hand a .txt file to its program (shared/TOOLCHAIN.md).
            Assert.Throws(Of System.ComponentModel.Win32Exception)(Sub() frm.btn_gparametre.PerformClick())
            ' The test expects the button to write the params resource before it tries to open the
            ' file, so the file exists even though opening it throws.
            Assert.Equal(olaay.My.Resources.params, File.ReadAllText(dosya))

            ' An existing file is left untouched; the second click only tries to open it.
            File.WriteAllText(dosya, "user text")
            Assert.Throws(Of System.ComponentModel.Win32Exception)(Sub() frm.btn_gparametre.PerformClick())
            Assert.Equal("user text", File.ReadAllText(dosya))
        End Using
        ' Deleting the file again means later runs also start without it.
        File.Delete(dosya)
    End Sub

End Class
