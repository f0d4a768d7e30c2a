' Checks the timed bells of the main form against lessons seeded under today's day name. Each test
' puts a bell about two seconds after the current time of day. Hizlandir shortens the form's
' timers so the schedule is checked often enough to catch that moment. BekleKadar then waits for
' the player to change state. Label22 is expected to show the next bell still to come, and the
' balloon text and dialog titles show which bell or warning fired.
Imports System.IO

Public Class ZilTests

    Private Shared Function Oynatici(ByVal f As zil.Form1, ByVal ad As String) As WMPLib.WindowsMediaPlayer
        Return Alan(f, ad)
    End Function

    ''' <summary>
    ''' Short intervals keep each test to a few seconds of waiting.
    ''' </summary>
    Private Shared Sub Hizlandir(ByVal f As zil.Form1)
        f.Timer1.Interval = 100
        f.Timer2.Interval = 50
        f.Timer5.Interval = 50
    End Sub

    <Fact>
    Public Sub Zil_vaktinde_calar_suresi_dolunca_durur_ayni_dakika_atlanir()
        ' TimeOfDay holds only the time, like the stored lesson times; two seconds leaves room for
        ' the form to open.
        Dim saat As Date = TimeOfDay.AddSeconds(2)
        Calistir(Sub()
                     File.WriteAllText("ZIL/a.mp3", "")
                     ' Entry and the second time share one moment, so only one bell fires then,
                     ' and Label22 moves on to the third time an hour later.
                     Call New zil.databaseDataSetTableAdapters.DERSTableAdapter().Insert(Bugun(), 1, saat, saat, saat.AddHours(1), "a.mp3", "a.mp3", "a.mp3")
                 End Sub,
                 Sub(f)
                     Hizlandir(f)
                     Dim zil As WMPLib.WindowsMediaPlayer = Oynatici(f, "Player")
                     BekleKadar(Function() zil.playState = WMPLib.WMPPlayState.wmppsPlaying)
                     Assert.Equal(Directory.GetCurrentDirectory() & "/ZIL/a.mp3", zil.URL)
                     Assert.Equal("ZIL CALIYOR", f.ikon.BalloonTipTitle)
                     Assert.Equal("Ogrenci Giris Zili Caliyor.!", f.ikon.BalloonTipText)
                     Assert.Equal(saat.AddHours(1).ToString("HH:mm:ss"), f.Label22.Text)
                     ' The bell is expected to stop by itself within one second.
                     BekleKadar(Function() zil.playState = WMPLib.WMPPlayState.wmppsStopped, 1000)
                     Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, zil.playState)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Saniyesi_atlanan_zil_sonraki_tikta_calar_zil_kalmayinca_calmaz()
        Dim saat As Date = TimeOfDay.AddSeconds(2)
        Calistir(Sub()
                     File.WriteAllText("ZIL/a.mp3", "")
                     Call New zil.databaseDataSetTableAdapters.DERSTableAdapter().Insert(Bugun(), 1, saat, saat.AddHours(1), saat.AddHours(2), "a.mp3", "a.mp3", "a.mp3")
                 End Sub,
                 Sub(f)
                     ' Timer1 is held off until the bell's second has passed, so the check must
                     ' still fire a bell that is slightly late.
                     f.Timer1.Enabled = False
                     BekleKadar(Function() TimeOfDay > saat)
                     Hizlandir(f)
                     f.Timer1.Enabled = True
                     Dim zil As WMPLib.WindowsMediaPlayer = Oynatici(f, "Player")
                     BekleKadar(Function() zil.playState = WMPLib.WMPPlayState.wmppsPlaying)
                     Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, zil.playState)
                     Assert.Equal(saat.AddHours(1).ToString("HH:mm:ss"), f.Label22.Text)
                 End Sub)
        ' A second run in a new folder. Every bell is at midnight and so already past, which
        ' leaves nothing to show, play or warn about.
        Calistir(Sub() Call New zil.databaseDataSetTableAdapters.DERSTableAdapter().Insert(Bugun(), 1, #12:00:00 AM#, #12:00:00 AM#, #12:00:00 AM#, "a.mp3", "a.mp3", "a.mp3"),
                 Sub(f)
                     Hizlandir(f)
                     Bekle(500)
                     Assert.Equal("--:--:--", f.Label22.Text)
                     Assert.NotEqual(WMPLib.WMPPlayState.wmppsPlaying, Oynatici(f, "Player").playState)
                     Assert.Empty(Basliklar)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Dosyasi_olmayan_zil_uyarir_ve_siradakine_gecer()
        Dim saat As Date = TimeOfDay.AddSeconds(2)
        ' The first bell names a file that is not in ZIL. The notice must appear, and the schedule
        ' moves on to the next bell.
        Calistir(Sub() Call New zil.databaseDataSetTableAdapters.DERSTableAdapter().Insert(Bugun(), 1, saat, saat.AddHours(1), saat.AddHours(2), "yok.mp3", "a.mp3", "a.mp3"),
                 Sub(f)
                     Hizlandir(f)
                     Yanitla(Dugme(DialogResult.OK))
                     BekleKadar(Function() Basliklar.Count > 0)
                     Assert.Equal({"Zil Bulunamiyor"}, Basliklar)
                     Assert.Equal(saat.AddHours(1).ToString("HH:mm:ss"), f.Label22.Text)
                     Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, Oynatici(f, "Player").playState)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Teneffus_zilinden_sonra_muzik_gecikmeyle_baslar()
        Dim saat As Date = TimeOfDay.AddSeconds(2)
        Calistir(Sub()
                     File.WriteAllText("ZIL/c.mp3", "")
                     Call New zil.databaseDataSetTableAdapters.SESTableAdapter().Insert("MELODI", "-", "m.mp3")
                     ' Only the third time lies ahead, and it uses c.mp3 from the third file
                     ' column.
                     Call New zil.databaseDataSetTableAdapters.DERSTableAdapter().Insert(Bugun(), 1, #12:00:00 AM#, #12:00:00 AM#, saat, "a.mp3", "a.mp3", "c.mp3")
                 End Sub,
                 Sub(f)
                     Hizlandir(f)
                     ' Enables music after the bell; m.mp3 exists only as a SES row.
                     f.CheckBox12.Checked = True
                     Dim muzik As WMPLib.WindowsMediaPlayer = Oynatici(f, "Player2")
                     BekleKadar(Function() Oynatici(f, "Player").playState = WMPLib.WMPPlayState.wmppsPlaying)
                     ' Music is paused while the bell plays, and it starts playing m only once the
                     ' bell has stopped.
                     Assert.Equal(WMPLib.WMPPlayState.wmppsPaused, muzik.playState)
                     BekleKadar(Function() muzik.playState = WMPLib.WMPPlayState.wmppsPlaying)
                     Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, Oynatici(f, "Player").playState)
                     Assert.Equal("m", f.Label4.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Sabit_yayin_zilleri_bekletir_durdurunca_ziller_calar()
        Dim saat As Date = TimeOfDay.AddSeconds(2)
        Calistir(Sub()
                     File.WriteAllText("ZIL/a.mp3", "")
                     ' Two bells two seconds apart, so both come due while the fixed broadcast is
                     ' on.
                     Call New zil.databaseDataSetTableAdapters.DERSTableAdapter().Insert(Bugun(), 1, saat, saat.AddSeconds(2), saat.AddHours(1), "a.mp3", "a.mp3", "a.mp3")
                 End Sub,
                 Sub(f)
                     Hizlandir(f)
                     Dim zil As WMPLib.WindowsMediaPlayer = Oynatici(f, "Player")
                     ' Button19 plays a file from SABIT through the bell player itself.
                     Tikla(f.Button19)
                     Dim mars As String = Directory.GetCurrentDirectory() & "/SABIT/istiklal_marsi_sozlu.mp3"
                     Assert.Equal(mars, zil.URL)
                     ' Once Label22 shows the second bell, the first has passed, and the broadcast
                     ' must still be the player's source.
                     BekleKadar(Function() f.Label22.Text = saat.AddSeconds(2).ToString("HH:mm:ss"))
                     Assert.Equal(mars, zil.URL)
                     Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, zil.playState)
                     Tikla(f.PictureBox23)
                     Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, zil.playState)
                     ' Stopping the broadcast lets a pending bell play from ZIL.
                     BekleKadar(Function() zil.playState = WMPLib.WMPPlayState.wmppsPlaying)
                     Assert.Equal(Directory.GetCurrentDirectory() & "/ZIL/a.mp3", zil.URL)
                     For Each yayin In {f.Button1, f.Button18, f.Button20}
                         Tikla(yayin)
                         ' Each of these buttons must load a file that exists.
                         Assert.True(File.Exists(zil.URL))
                     Next
                     Yanitla(Dugme(DialogResult.OK))
                     ' Clicking Label42 at this point raises a single UYARI notice.
                     Tikla(f.Label42)
                     Assert.Equal({"UYARI"}, Basliklar)
                 End Sub)
    End Sub
End Class
