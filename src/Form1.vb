Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '########################## PROGRAMIN KULLANILABILIRLIK KONTROLU ###########################
    Public Function LisansKontrol()
        ' Filled in by the polling loop below from the page's "aktifmi" field; the value "H" is
        ' treated as a suspended account.
        Dim KOD As String = ""
        Dim KALAN_GUN As Integer
        ' Starts as "H" and becomes "E" only after every check passes, so "E" is the only value a
        ' caller ever receives, because each failing path ends the program before its Return.
        Dim LisansDurumu As Char = "H"

        ' Shown for the whole check and hidden on every path before a message box or the final
        ' return.
        ExcelBekle.Visible = True


        '####################### internet kontrolu ########################
        If My.Computer.Network.IsAvailable = False Then
            ExcelBekle.Visible = False
            ' The End statement after this message terminates the application immediately, so the
            ' Return below it is never reached.
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Lisans Kontrolunuz Icin Bilgisayarinizda Internet Baglantisi Bulunmalidir. Lutfen Internet Baglantinizi Saglayip Programi Tekrar Calistiriniz.", 0, "Internet Baglantisi Yok")
            End
            Return LisansDurumu
        End If


        ' BEKLE pumps messages until DocumentCompleted fires, so the fields below can be looked up
        ' only after the page has loaded.
        WebBrowser1.Navigate(Sayfa_Adresi)
        BEKLE()

        ' The page's form is filled with the machine code and program name, then its check button
        ' is clicked, so the server answers for this machine and product.
        WebBrowser1.Document.GetElementById("kodu").SetAttribute("value", HardDiskNo)
        WebBrowser1.Document.GetElementById("program").SetAttribute("value", Program_Adi)
        WebBrowser1.Document.All("tikla_kontrol_ekrani").InvokeMember("click")

        ' The answer arrives asynchronously after the click, so the loop polls "aktifmi" and keeps
        ' the UI responsive with DoEvents until it is non-empty; if it never fills, this loop
        ' never exits.
        Do
            KOD = WebBrowser1.Document.GetElementById("aktifmi").GetAttribute("value")
            System.Windows.Forms.Application.DoEvents()
        Loop Until Len(KOD) > 0

        Dim hata As String = WebBrowser1.Document.GetElementById("hata").GetAttribute("value")

        ' The attribute string is converted implicitly to Integer, so an empty or non-numeric
        ' "kalan_gun" throws here, before the error field is even checked.
        KALAN_GUN = WebBrowser1.Document.GetElementById("kalan_gun").GetAttribute("value")
        ' Checks run in order: any server error text first, then a suspended account, then zero or
        ' negative remaining days; each one shows the machine code and exits.
        If Len(hata) > 0 Then
            ExcelBekle.Visible = False
            MsgBox("          BAGLANTI KURULMAYA CALISILIRKEN HATA OLUSTU. HATA DETAYLARI:" & vbCr & vbCr & hata & vbCr & vbCr & "BİLGİSAYAR KODUNUZ : " & HardDiskNo, 0, "Hata Olustu")
            End
            Return LisansDurumu
        End If

        If KOD = "H" Then
            ExcelBekle.Visible = False
            MsgBox("-- HESABINIZ GECICI OLARAK DURDURULMUSTUR --" & vbCr & "0 850 000 00 00" & vbCr & "Numarali Musteri Hizmetlerimizi Arayiniz." & vbCr & vbCr & "BİLGİSAYAR KODUNUZ : " & HardDiskNo, 0, "UYARI")
            End
            Return LisansDurumu
        End If

        If KALAN_GUN <= 0 Then
            ExcelBekle.Visible = False

            MsgBox("-- LISANS SURENIZ DOLMUSTUR --" & vbCr & "0 850 000 00 00" & vbCr & "Numarali Musteri Hizmetlerimizi Arayarak Lisans Satin Alabilirsiniz." & vbCr & vbCr & "BİLGİSAYAR KODUNUZ : " & HardDiskNo, 0, "UYARI")
            End
            Return LisansDurumu
        End If

        ExcelBekle.Visible = False
        LisansDurumu = "E"

        Return LisansDurumu
    End Function


    ''' <summary>
    ''' Blocks the caller without freezing the form: Tag is the handshake flag, set to "Loading"
    ''' here and to "Loaded" by WebBrowser1_DocumentCompleted.
    ''' </summary>
    Function BEKLE()
        WebBrowser1.Tag = "Loading"
        Do
            System.Windows.Forms.Application.DoEvents()
        Loop While WebBrowser1.Tag IsNot "Loaded"

        ' Resetting Tag means the next BEKLE call cannot end on a stale "Loaded" left from this
        ' page.
        WebBrowser1.Tag = "" ' Clear value
        Return 1
    End Function

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        WebBrowser1.Tag = "Loaded"
        System.Windows.Forms.Application.DoEvents()
    End Sub



    ''' <summary>
    ''' Stores the cursor's offset from the form's top-left corner, which MouseMove subtracts later.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        X = (MousePosition.X) - Me.Location.X
        Y = (MousePosition.Y) - Me.Location.Y
    End Sub

    ''' <summary>
    ''' Only a left-button drag moves the form; subtracting the saved offset keeps the grabbed point
    ''' under the cursor, e.g. an offset of (10,5) and a cursor at (300,200) put the form at
    ''' (290,195).
    ''' </summary>
    Private Sub PictureBox1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Takes "cal", "dur" or "duraklat"; any other string changes nothing. Calma_Durum and the
    ''' PictureBox11 icon record what the play button should do next, and Timer4 runs only while
    ''' music plays so Label4 tracks the current track.
    ''' </summary>
    Function Melodi_Islem(ByVal Yapilacak As String)

        If Yapilacak = "cal" Then
            SesAc()
            Timer4.Enabled = True
            Player2.controls.play()
            Calma_Durum = "DURAKLAT"
            PictureBox11.Image = My.Resources.Pause64
            Label4.Text = Player2.currentMedia.name
        End If

        If Yapilacak = "dur" Then
            SesKapat()
            Player2.controls.stop()
            Calma_Durum = "CAL"
            PictureBox11.Image = My.Resources.Play64
            Timer4.Enabled = False
        End If

        If Yapilacak = "duraklat" Then
            SesKapat()
            Player2.controls.pause()
            Calma_Durum = "CAL"
            PictureBox11.Image = My.Resources.Play64
            Timer4.Enabled = False
        End If

        Return 1
    End Function


    ''' <summary>
    ''' Label22 holds the next bell time, and SiradakiZilSatirNo is the DataGridView5 row for it
    ''' (column 0 time, 1 sound file, 2 balloon text). A bell rings on the first tick at or after its
    ''' time, compared as text, so Label22 must use the same fixed-width format as TimeOfDay.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label20.Text = TimeOfDay

        If SiradakiZilSatirNo <> -1 And Label20.Text >= Label22.Text Then
            ' While MarsCaliyormu is True the bell is not rung, but the code after this block
            ' still advances to the next row.
            If MarsCaliyormu = False Then

                Dim Sonraki_Zil As String
                Dim ZilAdi As String

                ZilAdi = DataGridView5.Rows(SiradakiZilSatirNo).Cells(1).Value
                Sonraki_Zil = My.Computer.FileSystem.CurrentDirectory & "/ZIL/" & ZilAdi

                ' Background music is paused and any pending delayed resume in Timer5 is
                ' cancelled, so the bell plays alone.
                Melodi_Islem("duraklat")

                Timer5.Enabled = False

                ' A missing file skips this row and shows a warning; because of the Exit Sub, the
                ' duplicate-time skipping below is not applied on this path.
                If My.Computer.FileSystem.FileExists(Sonraki_Zil) = False Then

                    SiradakiZilSatirNo = SiradakiZilSatirNo + 1

                    If SiradakiZilSatirNo > (DataGridView5.Rows.Count - 1) Then
                        SiradakiniBul()
                    Else
                        Label22.Text = DataGridView5.Rows(SiradakiZilSatirNo).Cells(0).Value
                    End If

                    MsgBox(ZilAdi & " Adli Ziliniz, Programin Ziller Klasorunden Silinmis. Bu Sebeple Zil Calinamiyor.!", MsgBoxStyle.OkOnly, "Zil Bulunamiyor")
                    Exit Sub
                Else
                    SesAc()
                    Player.URL = Sonraki_Zil
                    Player.controls.play()
                    ikon.Visible = False
                    ikon.Visible = True
                    ikon.BalloonTipIcon = ToolTipIcon.Warning
                    ikon.BalloonTipTitle = "ZIL CALIYOR"
                    ikon.BalloonTipText = DataGridView5.Rows(SiradakiZilSatirNo).Cells(2).Value
                    ' The timeout is in milliseconds, here 300 seconds.
                    ikon.ShowBalloonTip(300000)


                    ' Break bells are recognised only by this exact column-2 text; any other
                    ' wording counts as a normal bell, so music will not resume after it.
                    If DataGridView5.Rows(SiradakiZilSatirNo).Cells(2).Value = "Teneffus Zili Caliyor.!" Then
                        TeneffusZilimi = True
                    Else
                        TeneffusZilimi = False
                    End If


                    ' Timer2 counts its own ticks from zero and stops the bell when the count
                    ' reaches NumericUpDown2.
                    ZilCalmaSuresi = 0
                    Timer2.Enabled = True
                End If

            End If

            ' Moves past the row just handled; when the end of the grid is passed, SiradakiniBul
            ' picks the next row instead.
            SiradakiZilSatirNo = SiradakiZilSatirNo + 1

            If SiradakiZilSatirNo > (DataGridView5.Rows.Count - 1) Then
                SiradakiniBul()
            Else


                Dim OncekiSaat As String
                Dim SiradakiSaat As String

                OncekiSaat = DataGridView5.Rows(SiradakiZilSatirNo - 1).Cells(0).Value
                SiradakiSaat = DataGridView5.Rows(SiradakiZilSatirNo).Cells(0).Value


                ' Rows with the same time as the previous one are skipped, at most two, so the
                ' same minute does not ring twice. Example: times 08:30, 08:30, 09:10 after
                ' ringing row 0 give index 1, which matches row 0 and becomes 2, and Label22 gets
                ' 09:10.
                If OncekiSaat = SiradakiSaat Then
                    SiradakiZilSatirNo += 1
                    If SiradakiZilSatirNo > (DataGridView5.Rows.Count - 1) Then
                        SiradakiniBul()
                        Exit Sub
                    Else


                        OncekiSaat = DataGridView5.Rows(SiradakiZilSatirNo - 1).Cells(0).Value
                        SiradakiSaat = DataGridView5.Rows(SiradakiZilSatirNo).Cells(0).Value


                        If OncekiSaat = SiradakiSaat Then
                            SiradakiZilSatirNo += 1
                            If SiradakiZilSatirNo > (DataGridView5.Rows.Count - 1) Then
                                SiradakiniBul()
                                Exit Sub
                            End If
                        End If


                    End If
                End If

                Label22.Text = DataGridView5.Rows(SiradakiZilSatirNo).Cells(0).Value
            End If

        End If

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ZilCalmaSuresi = ZilCalmaSuresi + 1


        ' Equality is tested, so the bell stops on exactly the tick where the count reaches the
        ' NumericUpDown2 value.
        If ZilCalmaSuresi = NumericUpDown2.Value Then

            Player.controls.stop()

            ' After a break bell with CheckBox12 ticked and a non-empty playlist, control passes
            ' to Timer5, which resumes music after NumericUpDown3 ticks; sound is left unmuted for
            ' it. With an empty playlist, sound is muted and Timer2 stops as after any other bell.
            If TeneffusZilimi = True And CheckBox12.Checked = True Then
                If Player2.currentPlaylist.count > 0 Then
                    Timer2.Enabled = False
                    BeklemeSuresi = 0
                    Timer5.Enabled = True
                Else
                    SesKapat()
                    Timer2.Enabled = False
                End If
            Else
                SesKapat()
                Timer2.Enabled = False
            End If
        End If


    End Sub


    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        ' Waits for Player to stop, then mutes and clears MarsCaliyormu, which lets Timer1 ring
        ' bells again.
        If Player.playState = WMPLib.WMPPlayState.wmppsStopped Then
            SesKapat()
            MarsCaliyormu = False
            Timer3.Enabled = False
        End If

    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Label4.Text = Player2.currentMedia.name
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        BeklemeSuresi = BeklemeSuresi + 1

        ' Counts ticks from the zero set in Timer2_Tick; on reaching NumericUpDown3 it turns
        ' itself off and resumes the music.
        If BeklemeSuresi = NumericUpDown3.Value Then
            Timer5.Enabled = False
            Melodi_Islem("cal")
        End If
    End Sub


    Function temizle()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        ' Resets the entry fields; NumericUpDown1 defaults to 2, not to zero.
        NumericUpDown1.Value = 2

        Return 1
    End Function


    Function SesAc()

        ' A volume-up command also clears the system mute, and the following volume-down returns
        ' the level to where it was, so sound is on at the same volume.
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, CType(APPCOMMAND_VOLUME_UP, IntPtr))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, CType(APPCOMMAND_VOLUME_DOWN, IntPtr))


        Return 1
    End Function

    Function SesKapat()


        ' Volume up then down first forces an unmuted state at the same level;
        ' APPCOMMAND_VOLUME_MUTE toggles, so the toggle always ends muted.
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, CType(APPCOMMAND_VOLUME_UP, IntPtr))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, CType(APPCOMMAND_VOLUME_DOWN, IntPtr))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, CType(APPCOMMAND_VOLUME_MUTE, IntPtr))

        Return 1
    End Function

    ''' <summary>
    ''' WithEvents lets Handles clauses such as Timer5_Tick bind to these controls' events.
    ''' </summary>
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents DataGridView8 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
