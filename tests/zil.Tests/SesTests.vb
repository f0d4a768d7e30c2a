' Exercises the sounds tab of the main form, along with its music, announcement and volume
' controls. Source files are written into a kaynak folder inside the per-test working folder, each
' containing its own name. A later content check therefore shows which source a copied file came
' from. Players are read from Form1's private fields through Alan and checked by URL and play
' state. Database effects are read back through Sesler, and file effects on disk.
Imports System.IO

Public Class SesTests

    ''' <summary>
    ''' Creates kaynak under the current working folder, writes each file with its name as its text,
    ''' and returns the folder.
    ''' </summary>
    Private Shared Function Kaynak_klasor(ByVal ParamArray dosyalar() As String) As String
        Dim klasor As String = Path.Combine(Directory.GetCurrentDirectory(), "kaynak")
        Directory.CreateDirectory(klasor)
        For Each dosya In dosyalar
            File.WriteAllText(Path.Combine(klasor, dosya), dosya)
        Next
        Return klasor
    End Function

    Private Shared Function Isaretli(ByVal f As zil.Form1) As Boolean()
        ' Column 0 of each sound row, read as its checked state.
        Return f.DataGridView2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CBool(r.Cells(0).Value)).ToArray()
    End Function

    <Fact>
    Public Sub Klasorun_ses_dosyalari_listelenir_tumu_hicbiri_ve_biri_isaretlenir()
        Calistir(Sub(f)
                     f.TabControl1.SelectedTab = f.TabPage4
                     ' Setting the path must list the folder at once. d.txt is left out, and the
                     ' rest appear as a, b, c although they were written as c, b, a.
                     f.TextBox4.Text = Kaynak_klasor("c.wav", "b.mid", "a.mp3", "d.txt")
                     Assert.Equal({"a.mp3", "b.mid", "c.wav"}, f.DataGridView2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray())
                     Tikla(f.Button10)
                     Assert.Equal({True, True, True}, Isaretli(f))
                     ' A checked row is highlighted in both cells; unchecking puts the colour back
                     ' to Color.Empty.
                     Assert.NotEqual(Color.Empty, f.DataGridView2.Rows(2).Cells(0).Style.BackColor)
                     Assert.NotEqual(Color.Empty, f.DataGridView2.Rows(2).Cells(1).Style.BackColor)
                     Tikla(f.Button11)
                     Assert.Equal({False, False, False}, Isaretli(f))
                     Assert.Equal(Color.Empty, f.DataGridView2.Rows(2).Cells(0).Style.BackColor)
                     f.DataGridView2.CurrentCell = f.DataGridView2.Rows(1).Cells(0)
                     ' Setting CurrentCell does not fire content clicks, so the handler is invoked
                     ' directly; only row 1 may toggle.
                     Tetikle(f.DataGridView2, "OnCellContentClick", New DataGridViewCellEventArgs(0, 1))
                     Assert.Equal({False, True, False}, Isaretli(f))
                     Assert.NotEqual(Color.Empty, f.DataGridView2.Rows(1).Cells(1).Style.BackColor)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Isaretliler_melodilere_ve_zillere_aktarilir_cakisan_ad_degisir()
        ' ZIL/a.mp3 already exists with the text eski, which forces a name clash on the bell
        ' imports.
        Calistir(Sub() File.WriteAllText("ZIL/a.mp3", "eski"),
                 Sub(f)
                     f.TabControl1.SelectedTab = f.TabPage4
                     f.TextBox4.Text = Kaynak_klasor("a.mp3", "b.wav")
                     Tikla(f.Button10)
                     Tikla(f.Label30)
                     ' MELODI starts empty, so both files keep their names and a.mp3 holds the
                     ' source's text.
                     Assert.Equal({"a.mp3", "b.wav"}, Sesler("MELODI"))
                     Assert.Equal("a.mp3", File.ReadAllText("MELODI/a.mp3"))
                     Assert.Equal(2, f.DataGridView3.Rows.Count)
                     Tikla(f.Label31)
                     ' a.mp3 clashes with the seeded file and is stored as a1.mp3, leaving the old
                     ' file untouched.
                     Assert.Equal({"a1.mp3", "b.wav"}, Sesler("ZIL_A"))
                     Assert.Equal("eski", File.ReadAllText("ZIL/a.mp3"))
                     Assert.Equal("a.mp3", File.ReadAllText("ZIL/a1.mp3"))
                     Assert.Equal("a1.mp3", f.DataGridView4.Rows(0).Cells(0).Value)
                     Tikla(f.Label38)
                     ' ZIL_C shares the ZIL folder. a.mp3 and a1.mp3 are already taken, giving
                     ' a2.mp3; b.wav from the ZIL_A import gives b1.wav.
                     Assert.Equal({"a2.mp3", "b1.wav"}, Sesler("ZIL_C"))
                     Assert.Equal(2, f.DataGridView8.Rows.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Melodi_dinlenir_durdurulur_ve_onayla_silinir()
        Calistir(Sub()
                     File.WriteAllText("MELODI/m.mp3", "")
                     File.WriteAllText("ZIL/a.mp3", "")
                     ' SES rows are type, a dash, then file name; the files on disk are empty.
                     Call New zil.databaseDataSetTableAdapters.SESTableAdapter().Insert("MELODI", "-", "m.mp3")
                     Call New zil.databaseDataSetTableAdapters.SESTableAdapter().Insert("ZIL_A", "-", "a.mp3")
                 End Sub,
                 Sub(f)
                     f.TabControl1.SelectedTab = f.TabPage4
                     ' This local named zil hides the zil namespace for the rest of the lambda.
                     Dim zil As WMPLib.WindowsMediaPlayer = Alan(f, "Player")
                     Tikla(f.PictureBox17)
                     ' The URL joins the working folder and MELODI/m.mp3 with forward slashes.
                     Assert.Equal(Directory.GetCurrentDirectory() & "/MELODI/m.mp3", zil.URL)
                     Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, zil.playState)
                     Tikla(f.PictureBox18)
                     Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, zil.playState)
                     ' The melody delete takes Yes and the bell delete takes No, in that order.
                     Yanitla(Dugme(DialogResult.Yes), Dugme(DialogResult.No))
                     Tikla(f.PictureBox19)
                     Assert.Empty(Sesler("MELODI"))
                     Assert.False(File.Exists("MELODI/m.mp3"))
                     Assert.Equal(0, f.DataGridView3.Rows.Count)
                     ' A declined bell delete must keep the row, the file and the grid row.
                     Tikla(f.PictureBox20)
                     Assert.Equal({"a.mp3"}, Sesler("ZIL_A"))
                     Assert.True(File.Exists("ZIL/a.mp3"))
                     Assert.Equal(1, f.DataGridView4.Rows.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Muzik_yayini_calar_duraklar_ilerler_geriler()
        Calistir(Sub()
                     Dim sesler As New zil.databaseDataSetTableAdapters.SESTableAdapter
                     sesler.Insert("MELODI", "-", "x.mp3")
                     sesler.Insert("MELODI", "-", "y.mp3")
                 End Sub,
                 Sub(f)
                     f.TabControl1.SelectedTab = f.TabPage3
                     ' Label4 shows the current track's name without its extension.
                     Dim muzik As WMPLib.WindowsMediaPlayer = Alan(f, "Player2")
                     Tikla(f.PictureBox11)
                     Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, muzik.playState)
                     Assert.Equal("x", f.Label4.Text)
                     ' PictureBox14 moves forward to y, PictureBox12 back to x, and PictureBox11
                     ' toggles between pause and play.
                     Tikla(f.PictureBox14)
                     Assert.Equal("y", f.Label4.Text)
                     Tikla(f.PictureBox12)
                     Assert.Equal("x", f.Label4.Text)
                     Tikla(f.PictureBox11)
                     Assert.Equal(WMPLib.WMPPlayState.wmppsPaused, muzik.playState)
                     Tikla(f.PictureBox11)
                     Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, muzik.playState)
                     Tikla(f.PictureBox13)
                     Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, muzik.playState)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Bos_melodi_listesi_calinmaz()
        Calistir(Sub(f)
                     Yanitla(Dugme(DialogResult.OK))
                     Tikla(f.PictureBox11)
                     ' With no MELODI rows, play only shows the Melodi Yok notice and the player
                     ' never starts.
                     Assert.Equal({"Melodi Yok"}, Basliklar)
                     Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, CType(Alan(f, "Player2"), WMPLib.WindowsMediaPlayer).playState)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Anons_kaydedilir_adlandirilir_listelenir_ve_silinir_adsizi_kaydedilmez()
        Calistir(Sub(f)
                     f.TabControl1.SelectedTab = f.TabPage5
                     ' The first click starts recording and shows Panel8. The second stops it,
                     ' asks for a name through a text dialog and saves ANONS/<name>.wav.
                     Tikla(f.PictureBox24)
                     Assert.True(f.Panel8.Visible)
                     Bekle(1000)
                     Yanitla(Yaz("sabah"))
                     Tikla(f.PictureBox24)
                     Assert.False(f.Panel8.Visible)
                     Dim boyut As Long = New FileInfo("ANONS/sabah.wav").Length
                     ' Allows a 44-byte header plus 8000 to 16000 data bytes for the one-second
                     ' wait.
                     Assert.InRange(boyut, 44 + 8000, 44 + 8000 * 2)
                     Assert.Equal({"sabah.wav"}, Sesler("ANONS"))
                     Assert.Equal("sabah.wav", f.DataGridView6.Rows(0).Cells(0).Value)

                     Tikla(f.PictureBox24)
                     Bekle(2000)
                     ' An empty name must save no file and add no row.
                     Yanitla(Yaz(""))
                     Tikla(f.PictureBox24)
                     Assert.Equal({"sabah.wav"}, Directory.GetFiles("ANONS").Select(Function(d) Path.GetFileName(d)).ToArray())
                     Assert.Equal(1, f.DataGridView6.Rows.Count)

                     ' The unnamed recording's device is closed, so the next one starts afresh.
                     Tikla(f.PictureBox24)
                     Bekle(1000)
                     Yanitla(Yaz("aksam"))
                     Tikla(f.PictureBox24)
                     Assert.InRange(New FileInfo("ANONS/aksam.wav").Length, 44 + 8000, 44 + 8000 * 2)

                     ' After Yes, PictureBox25 removes the current row, sabah.wav, from the table
                     ' and from disk.
                     Yanitla(Dugme(DialogResult.Yes))
                     Tikla(f.PictureBox25)
                     Assert.Equal({"aksam.wav"}, Sesler("ANONS"))
                     Assert.False(File.Exists("ANONS/sabah.wav"))
                     Assert.Equal(1, f.DataGridView6.Rows.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Ses_cubuklari_oynaticilarin_sesini_ayarlar()
        Calistir(Sub(f)
                     f.TrackBar1.Value = 30
                     ' Assigning Value does not raise Scroll, so OnScroll is invoked directly.
                     ' TrackBar1 then sets Player2's volume and TrackBar2 sets Player's.
                     Tetikle(f.TrackBar1, "OnScroll")
                     f.TrackBar2.Value = 12
                     Tetikle(f.TrackBar2, "OnScroll")
                     Assert.Equal(30, CType(Alan(f, "Player2"), WMPLib.WindowsMediaPlayer).settings.volume)
                     Assert.Equal(12, CType(Alan(f, "Player"), WMPLib.WindowsMediaPlayer).settings.volume)
                 End Sub)
    End Sub
End Class
