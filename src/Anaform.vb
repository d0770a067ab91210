Public Class Anaform

    ''' <summary>
    ''' The strings of the current language, read by ayarlar through the default instance.
    ''' </summary>
    Friend resourceMgr As System.Resources.ResourceManager

    Private Sub Anaform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "tr" Then
            resourceMgr = My.Resources.dil_tr.ResourceManager
        Else
            resourceMgr = My.Resources.dil_en.ResourceManager
        End If
        btn_ayarlar.Text = resourceMgr.GetString("ayarlar")
    End Sub

    ''' <summary>
    ''' A new dialog each time: its Shown handler is written for a fresh form.
    ''' </summary>
    Private Sub btn_ayarlar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ayarlar.Click
        Using frm As New ayarlar
            frm.ShowDialog(Me)
        End Using
    End Sub

End Class
