Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private SecAnaRenk As Color = Color.YellowGreen
    Private SecAltRenk As Color = Color.LightGreen
    Private Player As New WMPLib.WindowsMediaPlayer
    Private Kontrol As Object
    Private MarsCaliyormu As Boolean
    Private isrecording As Boolean
    Private Calma_Durum As String
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendString" (ByVal command As String, ByVal buffer As String, ByVal bufferSize As Integer, ByVal hwndCallback As IntPtr) As Integer
    Private Declare Unicode Function SendMessageW Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    Private Declare Function GetVolumeInformation Lib "kernel32.dll" Alias "GetVolumeInformationA" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Integer, ByVal lpMaximumComponentLength As IntPtr, ByVal lpFileSystemFlags As IntPtr, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer
    Private Const WM_APPCOMMAND As Integer = &H319
    Private Const APPCOMMAND_VOLUME_MUTE As Integer = &H80000
    Private Const APPCOMMAND_VOLUME_DOWN As Integer = &H90000
    Private Const APPCOMMAND_VOLUME_UP As Integer = &HA0000
    Private X, Y As Integer
    Private NewPoint As Point
    Private ZilCalmaSuresi, BeklemeSuresi As Integer
    Private TeneffusZilimi As Boolean
    Private Kapaniyor As Boolean
    Private Sayfa_Adresi As String = My.Settings.Sayfa_Adresi
    Private Const Program_Adi As String = "zil"

    Private ReadOnly Property HardDiskNo As String
        Get
            Dim SeriNo As Integer
            GetVolumeInformation("C:\", Nothing, 0, SeriNo, IntPtr.Zero, IntPtr.Zero, Nothing, 0)
            Return Hex(SeriNo)
        End Get
    End Property

    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents SESTableAdapter As zil.databaseDataSetTableAdapters.SESTableAdapter
    Friend WithEvents SESDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' Ticks the check cell in column 0 of every DataGridView2 row and paints columns 0 and 1 in
    ''' SecAnaRenk and SecAltRenk. Button11 undoes both. With 5 rows the loop runs for a = 0 to 4,
    ''' and with no rows it never runs.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If DataGridView2.Rows.Count > 0 Then
            For a = 0 To DataGridView2.Rows.Count - 1
                DataGridView2.Rows(a).Cells(0).Value = True
                DataGridView2.Rows(a).Cells(0).Style.BackColor = SecAnaRenk
                DataGridView2.Rows(a).Cells(1).Style.BackColor = SecAltRenk
            Next
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If DataGridView2.Rows.Count > 0 Then
            For a = 0 To DataGridView2.Rows.Count - 1
                DataGridView2.Rows(a).Cells(0).Value = False
                ' Assigning Nothing to a Color gives Color.Empty, so the cell falls back to the
                ' grid's default background instead of keeping the highlight.
                DataGridView2.Rows(a).Cells(0).Style.BackColor = Nothing
                DataGridView2.Rows(a).Cells(1).Style.BackColor = Nothing
            Next
        End If
    End Sub

    ''' <summary>
    ''' Each of the four fixed-sound buttons runs the same steps in the same order: SesAc, raise
    ''' MarsCaliyormu, enable Timer3, then load a file from the SABIT folder into Player and play
    ''' it. Setting URL replaces whatever Player was playing, including a bell preview.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        SesAc()
        MarsCaliyormu = True
        Timer3.Enabled = True
        ' The path is built from the process's current directory, not the executable's folder, so
        ' the SABIT folder must sit under whatever directory the program was started in. Windows
        ' accepts the forward slash as a separator.
        Player.URL = My.Computer.FileSystem.CurrentDirectory + "/SABIT/istiklal_marsi_sozlu.mp3"
        Player.controls.play()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SesAc()
        MarsCaliyormu = True
        Timer3.Enabled = True
        Player.URL = My.Computer.FileSystem.CurrentDirectory + "/SABIT/istiklal_marsi_sozsuz.mp3"
        Player.controls.play()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        SesAc()
        MarsCaliyormu = True
        Timer3.Enabled = True
        Player.URL = My.Computer.FileSystem.CurrentDirectory + "/SABIT/10yilmarsi.mp3"
        Player.controls.play()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        SesAc()
        MarsCaliyormu = True
        Timer3.Enabled = True
        Player.URL = My.Computer.FileSystem.CurrentDirectory + "/SABIT/siren.mp3"
        Player.controls.play()
    End Sub

    ''' <summary>
    ''' Writes the new value to the database through Zil_Guncelle on every change, but only while
    ''' Kontrol compares equal to True. Kontrol is an Object, so the comparison is late-bound, and
    ''' while it is still Nothing it evaluates to False and nothing is saved. Convert.ToInt32 rounds
    ''' a Decimal to the nearest integer with ties going to even, so 2.5 becomes 2 and 3.5 becomes
    ''' 4.
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        If Kontrol = True Then
            DERSANETableAdapter.Zil_Guncelle(Convert.ToInt32(NumericUpDown2.Value))
        End If
    End Sub

    ''' <summary>
    ''' Works like NumericUpDown2's handler, with the same Kontrol guard and rounding, but stores
    ''' the value through Fark_Guncelle.
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        If Kontrol = True Then
            DERSANETableAdapter.Fark_Guncelle(Convert.ToInt32(NumericUpDown3.Value))
        End If
    End Sub

    ''' <summary>
    ''' Stores "E" when checked and "H" when unchecked. This handler has no Kontrol guard, so
    ''' setting Checked from code also writes to the database.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked = True Then
            DERSANETableAdapter.Yayin_Guncelle("E")
        Else
            DERSANETableAdapter.Yayin_Guncelle("H")
        End If
    End Sub

    ''' <summary>
    ''' Player2, the playlist player, and Player, the single-file player, have separate volumes.
    ''' Windows Media Player volume runs from 0 to 100, so each trackbar's range must stay inside
    ''' that.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        Player2.settings.volume = TrackBar1.Value
    End Sub

    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        Player.settings.volume = TrackBar2.Value
    End Sub

    ''' <summary>
    ''' Reverses Form1_Resize by showing the form again and taking the tray icon away. The tray
    ''' menu item below does the same.
    ''' </summary>
    Private Sub ikon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ikon.DoubleClick
        Me.Show()
        ikon.Visible = False
    End Sub

    Private Sub ZilPrograminiGosterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZilPrograminiGosterToolStripMenuItem.Click
        Me.Show()
        ikon.Visible = False
    End Sub

    ''' <summary>
    ''' Asks for confirmation and returns on No. The tray icon is hidden before Application.Exit so
    ''' it does not linger in the notification area, and End then stops the process at once.
    ''' </summary>
    Private Sub CikisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CikisToolStripMenuItem.Click
        If MsgBox("          Zil Programiniz Tamamen Kapatilacak ve Hicbir Zil Calmayacaktir. Kapatma Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then
            Exit Sub
        End If
        ikon.Visible = False
        ContextMenuStrip1.Close()
        Kapaniyor = True
        Application.Exit()
        End
    End Sub

    ''' <summary>
    ''' Each action in this group has a label and a picture that both call the same routine, so the
    ''' behaviour lives in that routine rather than in the handlers.
    ''' </summary>
    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        duzenlemeyi_kaydet()
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        duzenlemeyi_kaydet()
    End Sub

    Private Sub Label26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26.Click
        secili_satiri_sil()
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        secili_satiri_sil()
    End Sub

    Private Sub Label27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label27.Click
        tum_gunu_sil()
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        tum_gunu_sil()
    End Sub

    Private Sub Label28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28.Click
        tamamini_sil()
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        tamamini_sil()
    End Sub

    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label29.Click
        program_kopyala()
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        program_kopyala()
    End Sub

    ''' <summary>
    ''' The empty-playlist guard runs before previous or next are called. Afterwards the label shows
    ''' the name of whatever currentMedia is after the move.
    ''' </summary>
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        If Player2.currentPlaylist.count = 0 Then
            Exit Sub
        End If
        Player2.controls.previous()
        Label4.Text = Player2.currentMedia.name
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        If Player2.currentPlaylist.count = 0 Then
            Exit Sub
        End If
        Player2.controls.next()
        Label4.Text = Player2.currentMedia.name
    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        Melodi_Islem("dur")
    End Sub

    ''' <summary>
    ''' Calma_Durum decides the action: "CAL" starts playback, and any other value pauses. An empty
    ''' Player2 playlist stops the start with a message before Timer5 is disabled or Melodi_Islem
    ''' runs. Nothing in this handler changes Calma_Durum.
    ''' </summary>
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        If Calma_Durum = "CAL" Then
            If Player2.currentPlaylist.count = 0 Then
                MsgBox("Melodi Listenizde Hicbir Melodi Bulunamadi.", MsgBoxStyle.OkOnly, "Melodi Yok")
                Exit Sub
            End If
            Timer5.Enabled = False
            Melodi_Islem("cal")
        Else
            Melodi_Islem("duraklat")
        End If
    End Sub

    Private Sub Label30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30.Click
        melodilere_ekle()
    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        melodilere_ekle()
    End Sub

    ''' <summary>
    ''' The three bell lists are added to through one routine, and the character "a", "b" or "c"
    ''' tells zillere_ekle which list is meant.
    ''' </summary>
    Private Sub Label31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31.Click
        zillere_ekle("a"c)
    End Sub

    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        zillere_ekle("a"c)
    End Sub

    Private Sub Label37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.Click
        zillere_ekle("b"c)
    End Sub

    Private Sub PictureBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.Click
        zillere_ekle("b"c)
    End Sub

    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.Click
        zillere_ekle("c"c)
    End Sub

    Private Sub PictureBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.Click
        zillere_ekle("c"c)
    End Sub

    ''' <summary>
    ''' Previews the melody selected in DataGridView3 on Player. Column 0 of the current row holds
    ''' the bare file name, which is joined to the MELODI folder. The empty-grid check comes first
    ''' because CurrentRow is Nothing when the grid has no rows.
    ''' </summary>
    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        If DataGridView3.Rows.Count = 0 Then
            Exit Sub
        End If
        SesAc()
        Timer3.Enabled = True
        Player.URL = My.Computer.FileSystem.CurrentDirectory + "/MELODI/" & DataGridView3.CurrentRow.Cells(0).Value
        Player.controls.play()
    End Sub

    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        Player.controls.stop()
    End Sub

    ''' <summary>
    ''' Deletes the selected melody after confirmation, in this order: the SES row with type MELODI,
    ''' the file on disk, then the grid row. If DeleteFile throws, for example because the file is
    ''' already gone, the database row has been removed but the grid row stays.
    ''' </summary>
    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        If DataGridView3.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim dosya As String = DataGridView3.CurrentRow.Cells(0).Value
        If MsgBox(dosya & " Adli Melodi, Melodiler Listesinden Kaldirilacaktir. Bu Islemi Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' Playback stops first, because the file about to be deleted may be the one just previewed
        ' on Player.
        Player.controls.stop()
        SESTableAdapter.Sil("MELODI", dosya)
        My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory + "/MELODI/" + dosya)
        DataGridView3.Rows.Remove(DataGridView3.CurrentRow)
        ' Called only after the grid row is removed, so the refresh works from the shortened list.
        ' The three bell deletions below do not make this call.
        MelodiListesiniGuncelle()
    End Sub

    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click
        If DataGridView4.Rows.Count = 0 Then
            Exit Sub
        End If
        SesAc()
        Timer3.Enabled = True
        Player.URL = My.Computer.FileSystem.CurrentDirectory + "/ZIL/" & DataGridView4.CurrentRow.Cells(0).Value
        Player.controls.play()
    End Sub

    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        Player.controls.stop()
    End Sub

    ''' <summary>
    ''' Same delete flow for the ZIL_A list shown in DataGridView4. All three bell lists share the
    ''' ZIL folder, so two lists holding the same file name would share one file on disk.
    ''' </summary>
    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        If DataGridView4.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim dosya As String = DataGridView4.CurrentRow.Cells(0).Value
        If MsgBox(dosya & " Adli Zil, Ogrenci Giris Zilleri Listesinden Kaldirilacaktir. Bu Islemi Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then
            Exit Sub
        End If
        Player.controls.stop()
        SESTableAdapter.Sil("ZIL_A", dosya)
        My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory + "/ZIL/" + dosya)
        DataGridView4.Rows.Remove(DataGridView4.CurrentRow)
    End Sub

    ''' <summary>
    ''' The ZIL_B grid, DataGridView7, has the same preview, stop and delete trio as the ZIL_A grid.
    ''' </summary>
    Private Sub PictureBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox30.Click
        If DataGridView7.Rows.Count = 0 Then
            Exit Sub
        End If
        SesAc()
        Timer3.Enabled = True
        Player.URL = My.Computer.FileSystem.CurrentDirectory + "/ZIL/" & DataGridView7.CurrentRow.Cells(0).Value
        Player.controls.play()
    End Sub

    Private Sub PictureBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.Click
        Player.controls.stop()
    End Sub

    Private Sub PictureBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.Click
        If DataGridView7.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim dosya As String = DataGridView7.CurrentRow.Cells(0).Value
        If MsgBox(dosya & " Adli Zil, Ogretmen Giris Zilleri Listesinden Kaldirilacaktir. Bu Islemi Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then
            Exit Sub
        End If
        Player.controls.stop()
        SESTableAdapter.Sil("ZIL_B", dosya)
        My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory + "/ZIL/" + dosya)
        DataGridView7.Rows.Remove(DataGridView7.CurrentRow)
    End Sub

    ''' <summary>
    ''' The ZIL_C grid, DataGridView8, has the same preview, stop and delete trio.
    ''' </summary>
    Private Sub PictureBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.Click
        If DataGridView8.Rows.Count = 0 Then
            Exit Sub
        End If
        SesAc()
        Timer3.Enabled = True
        Player.URL = My.Computer.FileSystem.CurrentDirectory + "/ZIL/" & DataGridView8.CurrentRow.Cells(0).Value
        Player.controls.play()
    End Sub

    Private Sub PictureBox34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox34.Click
        Player.controls.stop()
    End Sub

    Private Sub PictureBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox35.Click
        If DataGridView8.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim dosya As String = DataGridView8.CurrentRow.Cells(0).Value
        If MsgBox(dosya & " Adli Zil, Teneffus Zilleri Listesinden Kaldirilacaktir. Bu Islemi Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then
            Exit Sub
        End If
        Player.controls.stop()
        SESTableAdapter.Sil("ZIL_C", dosya)
        My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory + "/ZIL/" + dosya)
        DataGridView8.Rows.Remove(DataGridView8.CurrentRow)
    End Sub

    ''' <summary>
    ''' Stops Player and clears MarsCaliyormu. This is the only place here that sets it back to
    ''' False, and it also stops any preview that happens to be playing.
    ''' </summary>
    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click
        Player.controls.stop()
        MarsCaliyormu = False
    End Sub

    ''' <summary>
    ''' One picture both starts and finishes a recording, chosen by isrecording. The first click
    ''' opens a new waveaudio device under the alias recsound and starts recording. It also hides
    ''' the announcement play, stop and delete pictures and shows Panel8, so none of them can be
    ''' used mid-recording.
    ''' </summary>
    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.Click
        Dim dosya As String = ""
        If isrecording = False Then
            Call mciSendString("open new Type waveaudio Alias recsound", "", 0, Nothing)
            Call mciSendString("record recsound", "", 0, Nothing)
            PictureBox25.Visible = False
            PictureBox26.Visible = False
            PictureBox27.Visible = False
            Panel8.Visible = True
            PictureBox24.Image = My.Resources.Stop32
            isrecording = True
        Else
            ' Pausing, rather than closing, keeps the captured audio in the recsound device so it
            ' can still be saved once a name is entered.
            Call mciSendString("pause recsound ", "", 0, Nothing)
            PictureBox24.Image = My.Resources.kayit32
            PictureBox25.Visible = True
            PictureBox26.Visible = True
            PictureBox27.Visible = True
            Panel8.Visible = False
            isrecording = False
            ' InputBox returns an empty string when Cancel is pressed, so Cancel is handled the
            ' same way as a blank name.
            dosya = InputBox("Anonsunuza Bir Isim Verin", "Anons Adi Giriniz")
            ' Double quotes are removed because the save path is wrapped in quotes inside the MCI
            ' command string. An entry of sabah"1 becomes sabah1, saved as ANONS/sabah1.wav.
            dosya = Replace(dosya, """", "")
            ' Only a name with non-blank characters leads to saving the recording and registering
            ' the file. With a blank name the device is closed without saving, so the next
            ' recording can open recsound again.
            If Len(Trim(dosya)) > 0 Then
                Call mciSendString("save recsound """ + My.Computer.FileSystem.CurrentDirectory + "/ANONS/" + dosya + ".wav""", "", 0, Nothing)
                Call mciSendString("close recsound ", "", 0, Nothing)
                ' The stored name includes ".wav", because the delete and preview handlers use the
                ' grid text directly as the file name inside the ANONS folder.
                SESTableAdapter.Insert("ANONS", "-", dosya + ".wav")
                DataGridView6.Rows.Add(dosya + ".wav")
            Else
                Call mciSendString("close recsound ", "", 0, Nothing)
            End If
        End If
    End Sub

    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        If DataGridView6.Rows.Count = 0 Then
            Exit Sub
        End If
        SesAc()
        Timer3.Enabled = True
        Player.URL = My.Computer.FileSystem.CurrentDirectory + "/ANONS/" & DataGridView6.CurrentRow.Cells(0).Value
        Player.controls.play()
    End Sub

    Private Sub PictureBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox26.Click
        Player.controls.stop()
    End Sub

    ''' <summary>
    ''' Same delete flow for announcements: stop Player, remove the ANONS row, delete the file, then
    ''' remove the grid row.
    ''' </summary>
    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.Click
        If DataGridView6.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim dosya As String = DataGridView6.CurrentRow.Cells(0).Value
        If MsgBox(dosya & " Isimli Anons, Anonslar Listesinden Kaldirilacaktir. Bu Islemi Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then
            Exit Sub
        End If
        Player.controls.stop()
        SESTableAdapter.Sil("ANONS", dosya)
        My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory + "/ANONS/" + dosya)
        DataGridView6.Rows.Remove(DataGridView6.CurrentRow)
    End Sub

    Private Sub TabPage3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Enter

    End Sub

    ''' <summary>
    ''' Fills the three bell combo boxes each time the tab is entered. SESDataGridView is reused as
    ''' a scratch view: each TipeGoreSec call loads one type into DatabaseDataSet.SES, and the grid
    ''' is read right away, before the next call changes that table. Column 3 holds the file name.
    ''' </summary>
    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        temizle()
        ComboBox4.Items.Clear()
        SESTableAdapter.TipeGoreSec(DatabaseDataSet.SES, "ZIL_A")
        If SESDataGridView.Rows.Count > 0 Then
            For a = 0 To SESDataGridView.Rows.Count - 1
                ComboBox4.Items.Add(SESDataGridView.Rows(a).Cells(3).Value)
            Next
            ' Choosing index 0 preselects the first bell. The Count guard matters because setting
            ' SelectedIndex to 0 on an empty combo box throws.
            ComboBox4.SelectedIndex = 0
        End If

        ComboBox1.Items.Clear()
        SESTableAdapter.TipeGoreSec(DatabaseDataSet.SES, "ZIL_B")
        If SESDataGridView.Rows.Count > 0 Then
            For a = 0 To SESDataGridView.Rows.Count - 1
                ComboBox1.Items.Add(SESDataGridView.Rows(a).Cells(3).Value)
            Next
            ComboBox1.SelectedIndex = 0
        End If

        ComboBox2.Items.Clear()
        SESTableAdapter.TipeGoreSec(DatabaseDataSet.SES, "ZIL_C")
        If SESDataGridView.Rows.Count > 0 Then
            For a = 0 To SESDataGridView.Rows.Count - 1
                ComboBox2.Items.Add(SESDataGridView.Rows(a).Cells(3).Value)
            Next
            ComboBox2.SelectedIndex = 0
        End If
    End Sub

    Private Sub TabPage4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.Enter

    End Sub

    Private Sub TabPage5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.Enter

    End Sub

    Private Sub Label42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label42.Click
        MsgBox("          Istiklal Marsi, 10. Yil Marsi ve Saygi Durusu Sesleri Calinirken, Zil Zamani Gelse Dahi, Marslari Yarida Bolmemek Icin Zil Sesleri Calmaz.! Mars Yayini Bittikten Sonra Zil Sesleriniz Kaldigi Yerden Calismaya Devam Eder.", MsgBoxStyle.OkOnly, "UYARI")
    End Sub

    ''' <summary>
    ''' Navigates the embedded browser again every time the tab is entered, so leaving and returning
    ''' reloads the page.
    ''' </summary>
    Private Sub TabPage6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage6.Enter
        WebBrowser2.Navigate("https://www.evrivex.com")
    End Sub

    ''' <summary>
    ''' Opens the address in the default browser. Any failure to start the process is swallowed and
    ''' the click does nothing.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Dim siteadresi As String = "https://www.evrivex.com/"
        Try
            System.Diagnostics.Process.Start(siteadresi)
        Catch ex As Exception
            Return
        End Try
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Form2 opens modally only when LisansKontrol returns "E".
        If LisansKontrol() = "E" Then
            Form2.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Handles the older Closing event. Yes closes the tray icon and exits the process the same way
    ''' the tray menu does. No sets Cancel, so the form stays open. Once a Yes has set Kapaniyor, the
    ''' Closing that Application.Exit raises again passes without asking.
    ''' </summary>
    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If Kapaniyor Then Exit Sub
        If MsgBox("          Zil Programiniz Tamamen Kapatilacak ve Hicbir Zil Calmayacaktir. Kapatma Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.Yes Then
            ikon.Visible = False
            ContextMenuStrip1.Close()
            Kapaniyor = True
            Application.Exit()
            End
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Minimizing never leaves a minimized window. The state is put back to Normal before hiding,
    ''' so a later Show brings the form back at its normal size, and the tray icon becomes the way
    ''' back in.
    ''' </summary>
    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
            Me.Hide()
            ikon.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Form5 and Form6, opened by Label21 below, are shown modally, so the main form waits until
    ''' they close.
    ''' </summary>
    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click
        Form5.ShowDialog()
    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        Form6.ShowDialog()
    End Sub
End Class
