''' <summary>
''' xUnit facts that drive the main form, zil.Form1, through Calistir: startup loading of settings,
''' sounds and the next bell, settings surviving a reopen, minimising to the tray icon with a close
''' confirmation, Label24 and Label21 opening Form5 and Form6, and the web tab. The first fact gives
''' Calistir a seeding lambda ahead of the one acting on the form, and its assertions expect that
''' seeded data on screen.
''' </summary>
Public Class BaslangicTests

    <Fact>
    Public Sub Baslangic_ayarlari_sesleri_ve_siradaki_zili_yukler()
        ' 23:59:59 is later than the current time of day in all but the last second, which is why
        ' Label22 can be expected to show it; +5 and +45 minutes wrap to 00:04:59 and 00:44:59
        ' once Saat drops the day.
        Dim saat As Date = #11:59:59 PM#
        Calistir(Sub()
                     Dim sesler As New zil.databaseDataSetTableAdapters.SESTableAdapter
                     sesler.Insert("ZIL_A", "-", "a.mp3")
                     sesler.Insert("ZIL_B", "-", "b.mp3")
                     sesler.Insert("ZIL_C", "-", "c.mp3")
                     sesler.Insert("MELODI", "-", "m.mp3")
                     sesler.Insert("ANONS", "-", "n.wav")
                     ' Filed under Bugun(), the same value Label41 is expected to end with.
                     Call New zil.databaseDataSetTableAdapters.DERSTableAdapter().Insert(Bugun(), 1, saat, saat.AddMinutes(5), saat.AddMinutes(45), "a.mp3", "b.mp3", "c.mp3")
                 End Sub,
                 Sub(f)
                     Assert.Equal(10D, f.NumericUpDown2.Value)
                     Assert.Equal(5D, f.NumericUpDown3.Value)
                     Assert.False(f.CheckBox12.Checked)
                     ' Each sound type lands in its own grid: ZIL_A in DataGridView4, ZIL_B in 7,
                     ' ZIL_C in 8, MELODI in 3 and ANONS in 6.
                     Assert.Equal("a.mp3", f.DataGridView4.Rows(0).Cells(0).Value)
                     Assert.Equal("b.mp3", f.DataGridView7.Rows(0).Cells(0).Value)
                     Assert.Equal("c.mp3", f.DataGridView8.Rows(0).Cells(0).Value)
                     Assert.Equal("m.mp3", f.DataGridView3.Rows(0).Cells(0).Value)
                     Assert.Equal("n.wav", f.DataGridView6.Rows(0).Cells(0).Value)
                     Assert.Equal(saat.ToString("HH:mm:ss"), f.Label22.Text)
                     Assert.Equal(3, f.DataGridView5.Rows.Count)
                     Assert.Equal(1, f.DataGridView1.Rows.Count)
                     Assert.Equal(Today.Date & " " & Bugun(), f.Label41.Text)
                     ' Waits past a full second so Label20 can update; only the first five
                     ' characters are compared, so seconds elapsed between the label and TimeOfDay
                     ' do not matter.
                     Bekle(1200)
                     Assert.Equal(CStr(TimeOfDay).Substring(0, 5), f.Label20.Text.Substring(0, 5))
                 End Sub)
    End Sub

    <Fact>
    Public Sub Ayarlar_yazilir_ve_sonraki_acilista_okunur()
        Calistir(Sub(f)
                     f.NumericUpDown2.Value = 20
                     f.NumericUpDown3.Value = 7
                     f.CheckBox12.Checked = True
                     ' The values are checked only on the new Form1 that Ac returns after Kapat,
                     ' so they pass only if saved somewhere that outlives the first form.
                     Kapat()
                     Dim yeni As zil.Form1 = Ac()
                     Assert.Equal(20D, yeni.NumericUpDown2.Value)
                     Assert.Equal(7D, yeni.NumericUpDown3.Value)
                     Assert.True(yeni.CheckBox12.Checked)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Kucultulunce_tepsiye_iner_menuden_doner_kapatma_sorulur()
        Calistir(Sub(f)
                     f.WindowState = FormWindowState.Minimized
                     BekleKadar(Function() Not f.Visible, 2000)
                     Assert.False(f.Visible)
                     Assert.True(f.ikon.Visible)
                     Bekle(300)
                     f.ZilPrograminiGosterToolStripMenuItem.PerformClick()
                     Bekle(300)
                     Assert.True(f.Visible, "gosterilmedi")
                     Assert.False(f.ikon.Visible)
                     Yanitla(Dugme(DialogResult.No))
                     f.Close()
                     Assert.Equal({"Onay Alma"}, Basliklar)
                     Assert.False(f.IsDisposed)
                     Assert.True(f.Visible)
                     ' Kapaniyor is a non-public instance field, set through reflection; with it
                     ' True, the same No answer no longer keeps the form open and it ends
                     ' disposed.
                     f.GetType().GetField("Kapaniyor", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(f, True)
                     Yanitla(Dugme(DialogResult.No))
                     f.Close()
                     Assert.Equal({"Onay Alma"}, Basliklar)
                     Assert.True(f.IsDisposed)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Label24_ve_Label21_Form5_ve_Form6_yi_kipli_acar()
        Calistir(Sub(f)
                     Dim acilan As New List(Of Form)
                     ' Each handler records and closes the form it is handed, so a modally shown
                     ' Form5 or Form6 lets the click return; acilan follows click order.
                     Yanitla(Sub(p)
                                 acilan.Add(p)
                                 p.Close()
                             End Sub,
                             Sub(p)
                                 acilan.Add(p)
                                 p.Close()
                             End Sub)
                     Tikla(f.Label24)
                     Tikla(f.Label21)
                     Assert.IsType(Of zil.Form5)(acilan(0))
                     Assert.IsType(Of zil.Form6)(acilan(1))
                 End Sub)
    End Sub

    <Fact>
    Public Sub Web_sekmesi_hatasiz_acilir()
        Calistir(Sub(f)
                     f.TabControl1.SelectedTab = f.TabPage6
                     Bekle(200)
                     ' Checks after the wait that the tab is still selected, so no handler
                     ' switched away from it.
                     Assert.Same(f.TabPage6, f.TabControl1.SelectedTab)
                     Assert.True(f.WebBrowser2.Visible)
                 End Sub)
    End Sub
End Class
